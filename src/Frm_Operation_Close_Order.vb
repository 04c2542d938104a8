Imports System.Configuration
Imports System.Data.SqlClient
''' <summary>
''' Closes a sales order: Load reads the client and the order lines, Save_Invoice numbers the order
''' and stores its totals and taxes, Save_Payment records how it was paid (Payment_Details and funds
''' for a paid invoice, Client_Statement and the client balance for a credit invoice), and
''' Print_Invoice fills the receipt tables and opens the invoice print form. "Report" reprints only.
''' Modelled on Frm_Operations_Close_Consignment_Order and Frm_Operation_Close_Quotation_Order.
''' </summary>
Public Class Frm_Operation_Close_Order
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim transaction As SqlTransaction
    Public Receiver As String
    Public Client As String
    Public C_ID As String
    Public Client_Room As String
    Public Before_Discount As String
    Public Prefix As String
    Public A_ID As String
    Public Col_Id As String
    Public Discount As String
    Public Payment_Currency As String
    Public Warehouse As String
    Public Balance_Before As String
    Public Balance_After As String
    Public Total_Excise_Tax As String
    Public Total_State_Tax As String
    Public Total_Additional_Tax As String
    Public Total_After_Tax As String
    Dim currencies As New List(Of CurrencyInfo)
    ''' <summary>
    ''' 1 once the invoice is saved (or in Report mode); FormClosing refuses to close before that.
    ''' </summary>
    Dim Skip_Close_Confirmation As Integer
    Dim DISC_Flag As Integer
    Dim Credit_Invoice As Boolean
    Dim Email As String
    Dim MOF As String
    Dim Address As String
    Dim Mobile As String
    Dim Receipt_Number As String

    Private Sub Frm_Operation_Close_Order_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is the first appSettings entry by position.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        currencies.Add(New CurrencyInfo(CurrencyInfo.Currencies.USD))
        Skip_Close_Confirmation = 0
        DISC_Flag = 0
        Credit_Invoice = False

        If ConfigurationManager.AppSettings.Get("Sales Before Discount Visible") = "True" Then
            L_Before_Discount.Visible = True
        Else
            L_Before_Discount.Visible = False
        End If
        If ConfigurationManager.AppSettings.Get("Print Default") = "True" Or Receiver = "Report" Then
            CB_Print_Invoice.Checked = True
        Else
            CB_Print_Invoice.Checked = False
        End If
        CB_Send_SMS.Visible = (ConfigurationManager.AppSettings.Get("Send SMS") = "True")
        CB_Send_Email.Visible = (ConfigurationManager.AppSettings.Get("Send Email") = "True")

        ' Access rights 1, 2 and 4 may edit the discount; others need a manager card.
        Dim Right As String = Frm_Login.T_Access_Right.Text
        Dim Can_Discount As Boolean = (Right = "1" Or Right = "2" Or Right = "4")
        T_Discount.Enabled = Can_Discount
        B_Calculate_Discount.Enabled = Can_Discount
        T_Total.Enabled = Can_Discount

        CB_Payment_Method.DropDownStyle = ComboBoxStyle.DropDownList
        CB_Payment_Method.Items.Clear()
        CB_Payment_Method.Items.Add("CASH")
        CB_Payment_Method.Items.Add("VISA")
        CB_Payment_Method.Items.Add("On Account")
        If Receiver = "VISA" Then
            CB_Payment_Method.Text = "VISA"
        ElseIf Receiver = "On Account" Then
            CB_Payment_Method.Text = "On Account"
        Else
            CB_Payment_Method.Text = "CASH"
        End If
        L_Paid_USD_Caption()

        Balance_Before = "0"
        MOF = ""
        Address = ""
        Mobile = ""
        Email = ""
        Dim dt As DataTable = Read_Table(" select account_Balance,Room,MOF,ADDRESS,MOBILE,Email FROM Clients where ID=@C_ID ", "@C_ID", If(C_ID, ""))
        If dt.Rows.Count > 0 Then
            Balance_Before = Text_Of(dt.Rows(0)(0), "0")
            MOF = Text_Of(dt.Rows(0)(2), "")
            Address = Text_Of(dt.Rows(0)(3), "")
            Mobile = Text_Of(dt.Rows(0)(4), "")
            Email = Text_Of(dt.Rows(0)(5), "")
        End If

        Load_Invoice()

        If Receiver = "Report" Then
            ' Reprint: the stored totals are shown read-only and nothing is written.
            Dim dt2 As DataTable = Read_Table(" select subtotal,discount,total,O_Date,remarks,I_ID from Order_Main where O_ID=@O_ID and Operation_Day=@Operation_Day and Operation_Day_Order_ID=@Operation_Day_Order_ID and Shift_ID=@Shift_ID ",
                "@O_ID", T_O_ID.Text, "@Operation_Day", T_Operation_Day.Text, "@Operation_Day_Order_ID", T_Operation_Day_Order_ID.Text, "@Shift_ID", T_Shift_ID.Text)
            If dt2.Rows.Count > 0 Then
                DISC_Flag = 1
                T_S_Total.Text = Text_Of(dt2.Rows(0)(0), "0")
                T_Discount.Text = Text_Of(dt2.Rows(0)(1), "0")
                T_Total.Text = Text_Of(dt2.Rows(0)(2), "0")
                T_Entry_Date.Text = Text_Of(dt2.Rows(0)(3), "")
                T_Remarks.Text = Text_Of(dt2.Rows(0)(4), "").Trim
                T_I_ID.Text = Text_Of(dt2.Rows(0)(5), T_I_ID.Text)
            End If
            T_Discount.Enabled = False
            T_Total.Enabled = False
            T_Remarks.Enabled = False
            CB_Payment_Method.Enabled = False
            T_Paid_USD.Enabled = False
            T_Paid_LBP.Enabled = False
            B_Calculate_Discount.Enabled = False
            B_Credit_Invoice.Visible = False
            P_Manager.Visible = False
            B_Save_And_Close.Text = "RePrint Invoice"
            Skip_Close_Confirmation = 1
        End If
        Trigger_Discounts()
        Fill_Paid_Amounts()
    End Sub

    ''' <summary>
    ''' CASH and VISA orders without a discount are saved and closed straight away, as the
    ''' consignment closer does; this runs once the form is shown.
    ''' </summary>
    Private Sub Frm_Operation_Close_Order_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If (Receiver = "CASH" Or Receiver = "VISA") And Discount <> "Yes" Then
            B_Save_And_Close_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub L_Paid_USD_Caption()
        If Frm_Main.Main_Currency_Label <> "" Then L_Paid_USD.Text = "Paid " & Frm_Main.Main_Currency_Label
        If Frm_Main.Secondary_Currency_Label <> "" And Frm_Main.Secondary_Currency_Label <> "-" Then
            L_Paid_LBP.Text = "Paid " & Frm_Main.Secondary_Currency_Label
        End If
    End Sub

    Public Sub Load_Invoice()
        ' Columns by position: 0 ITEM, 1 PRICE, 2 qty, 3 Total_Price, 4 Item_Discount, 5 Final_Price,
        ' 6 O_Date, 7 ITEM_ID, 8 TYPE.
        Dim dt As DataTable = Read_Table(" select Description as [ITEM],PRICE,qty,Total_Price,Item_Discount,Final_Price,O_Date,ITEM_ID,TYPE FROM Order_Details where O_ID=@O_ID and Operation_Day=@Operation_Day and operation_day_order_id=@Operation_Day_Order_ID and Shift_ID=@Shift_ID and Price <>'0' and delete_flag='0' order by Description asc ",
            "@O_ID", T_O_ID.Text, "@Operation_Day", T_Operation_Day.Text, "@Operation_Day_Order_ID", T_Operation_Day_Order_ID.Text, "@Shift_ID", T_Shift_ID.Text)
        DG2.DataSource = dt
        If DG2.Columns.Count > 8 Then
            DG2.Columns(6).Visible = False
            DG2.Columns(7).Visible = False
            DG2.Columns(8).Visible = False
        End If
        Dim S_Total As Double = 0
        Dim B4 As Double = 0
        For Each r As DataRow In dt.Rows
            S_Total += Val_Of(r(5))
            B4 += Val_Of(r(3))
        Next
        Before_Discount = CStr(B4)
        T_S_Total.Text = CStr(S_Total)
        L_Before_Discount.Text = "B4 Disc: " & Before_Discount
        T_Total.Text = T_S_Total.Text
    End Sub

    ''' <summary>
    ''' Puts the amount to pay in the currency the caller chose (Payment_Currency "Cash LBP" pays in
    ''' the secondary currency at the LBP sell rate).
    ''' </summary>
    Sub Fill_Paid_Amounts()
        Dim Total As Double = Val_Of(T_Total.Text)
        If Payment_Currency = "Cash LBP" Then
            T_Paid_USD.Text = "0"
            T_Paid_LBP.Text = CStr(Math.Round(To_Secondary(Total), 2))
        Else
            T_Paid_USD.Text = CStr(Total)
            T_Paid_LBP.Text = "0"
        End If
    End Sub

    Function To_Secondary(Amount As Double) As Double
        If Frm_Main.LBP_RATE_SELL = 0 Then Return Amount
        If ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
            Return Amount / Frm_Main.LBP_RATE_SELL
        End If
        Return Amount * Frm_Main.LBP_RATE_SELL
    End Function

    Function From_Secondary(Amount As Double) As Double
        If Frm_Main.LBP_RATE_SELL = 0 Then Return Amount
        If ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
            Return Amount * Frm_Main.LBP_RATE_SELL
        End If
        Return Amount / Frm_Main.LBP_RATE_SELL
    End Function

    Private Sub B_Save_And_Close_Click(sender As Object, e As EventArgs) Handles B_Save_And_Close.Click
        If Receiver = "Report" Then
            Skip_Close_Confirmation = 1
            Print_Invoice()
            Me.Close()
            Exit Sub
        End If
        Credit_Invoice = (CB_Payment_Method.Text = "On Account")
        Save_And_Close()
    End Sub

    ''' <summary>
    ''' Saves the order as a credit invoice: nothing is paid now, the total goes on the client's
    ''' account and the order stays unpaid for Order Payment.
    ''' </summary>
    Private Sub B_Credit_Invoice_Click(sender As Object, e As EventArgs) Handles B_Credit_Invoice.Click
        Dim Response = LocalizedMsgBox("Are you sure you want to Save the Order as Credit Invoice ?", vbYesNo + vbQuestion + vbDefaultButton2, "Confirm  !")
        If Response <> vbYes Then Exit Sub
        Credit_Invoice = True
        Save_And_Close()
    End Sub

    Sub Save_And_Close()
        If T_S_Total.Text <> T_Total.Text And DISC_Flag = 0 Then
            B_Calculate_Discount_Click(Nothing, Nothing)
        End If
        If T_Discount.Text = "" Then
            T_Discount.Text = "0"
        End If
        If T_Discount.Text <> "0" And T_Remarks.Text = "" Then
            LocalizedMsgBox("Remark Is Mandatory")
            Exit Sub
        End If
        If Credit_Invoice And (C_ID = "" Or C_ID = "0" Or C_ID Is Nothing) Then
            LocalizedMsgBox("Client is mandatory for a credit invoice")
            Exit Sub
        End If
        If Not IsNumeric(T_Total.Text) Then
            LocalizedMsgBox("Total is not valid")
            Exit Sub
        End If
        Try
            con.Open()
            transaction = con.BeginTransaction()
            Save_Invoice()
            Save_Payment()
            transaction.Commit()
        Catch ex As Exception
            Try
                If transaction IsNot Nothing Then transaction.Rollback()
            Catch
            End Try
            transaction = Nothing
            If con.State = ConnectionState.Open Then con.Close()
            LocalizedMsgBox("Operation Failed. " & ex.Message)
            Exit Sub
        End Try
        transaction = Nothing
        If con.State = ConnectionState.Open Then con.Close()
        Skip_Close_Confirmation = 1
        Print_Invoice()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Numbers the order (highest I_ID for the same prefix plus one, when it has none yet) and
    ''' stores totals and taxes. Taxes are percentages of the discounted total, added on top.
    ''' </summary>
    Public Sub Save_Invoice()
        Dim dt As DataTable = Read_Table(" select I_ID,Payment_Flag from Order_Main where O_ID=@O_ID and Operation_Day=@Operation_Day and Operation_Day_Order_ID=@Operation_Day_Order_ID and Shift_ID=@Shift_ID ",
            "@O_ID", T_O_ID.Text, "@Operation_Day", T_Operation_Day.Text, "@Operation_Day_Order_ID", T_Operation_Day_Order_ID.Text, "@Shift_ID", T_Shift_ID.Text)
        If dt.Rows.Count = 0 Then
            Throw New Exception("Order #" & T_O_ID.Text & " not found")
        End If
        T_I_ID.Text = Text_Of(dt.Rows(0)(0), "0")
        If T_I_ID.Text = "0" Or T_I_ID.Text = "" Then
            Dim dt1 As DataTable = Read_Table(" select max(I_ID) from Order_Main where isnull(Prefix,'')=@Prefix ", "@Prefix", If(Prefix, ""))
            Dim Last As String = Text_Of(dt1.Rows(0)(0), "")
            If Last = "" Then
                T_I_ID.Text = "1"
            Else
                T_I_ID.Text = CStr(CLng(Val_Of(Last)) + 1)
            End If
        End If
        Total_Excise_Tax = "0"
        Total_State_Tax = CStr(Val_Of(T_Total.Text) * Val_Of(Frm_Main.State_Tax) * 0.01)
        Total_Additional_Tax = CStr(Val_Of(T_Total.Text) * Val_Of(Frm_Main.Additional_Tax) * 0.01)
        Total_After_Tax = CStr(Val_Of(T_Total.Text) + Val_Of(Total_State_Tax) + Val_Of(Total_Excise_Tax) + Val_Of(Total_Additional_Tax))
        Dim Method As String
        If Credit_Invoice Then
            Method = "On Account"
        Else
            Method = CB_Payment_Method.Text
        End If
        Run_Sql(" Update Order_Main set A_ID=@A_ID,Col_ID=@Col_ID,Prefix=@Prefix,I_ID=@I_ID,Subtotal=@Subtotal,Discount=@Discount,Total=@Total,Remarks=@Remarks,Modified_By=@Modified_By,State_Tax=@State_Tax,Excise_Tax=@Excise_Tax,Additional_Tax=@Additional_Tax,Total_After_Tax=@Total_After_Tax,Payment_Method=@Payment_Method,Warehouse=isnull(@Warehouse,Warehouse),O_Status='1',T_status='1' where O_ID=@O_ID and Operation_Day=@Operation_Day and Operation_Day_Order_ID=@Operation_Day_Order_ID and Shift_ID=@Shift_ID",
            "@A_ID", If(A_ID, "0"), "@Col_ID", If(Col_Id, "0"), "@Prefix", If(Prefix, ""), "@I_ID", T_I_ID.Text, "@Subtotal", T_S_Total.Text, "@Discount", T_Discount.Text,
            "@Total", T_Total.Text, "@Remarks", T_Remarks.Text, "@Modified_By", Frm_Login.T_USER.Text.ToUpper, "@State_Tax", Total_State_Tax,
            "@Excise_Tax", Total_Excise_Tax, "@Additional_Tax", Total_Additional_Tax, "@Total_After_Tax", Total_After_Tax, "@Payment_Method", Method,
            "@Warehouse", If(String.IsNullOrEmpty(Warehouse), CObj(DBNull.Value), CObj(Warehouse)),
            "@O_ID", T_O_ID.Text, "@Operation_Day", T_Operation_Day.Text, "@Operation_Day_Order_ID", T_Operation_Day_Order_ID.Text, "@Shift_ID", T_Shift_ID.Text)
    End Sub

    ''' <summary>
    ''' A paid invoice (CASH or VISA) gets a Payment_Details row and Payment_Flag '1'; cash also
    ''' goes into the cashier funds when "Funds" is on. A credit invoice keeps Payment_Flag '0' and
    ''' puts the total on the client's account (Client_Statement INVOICE line and Account_Balance).
    ''' With "M" an existing INVOICE line is rewritten and the balance moves by the difference.
    ''' </summary>
    Public Sub Save_Payment()
        Dim Client_ID As String = If(C_ID, "")
        If Receiver = "M" Then
            Dim dtm As DataTable = Read_Table("Select Debit from Client_Statement where Reference='INVOICE' and C_ID=@C_ID and R_ID=@R_ID ", "@C_ID", Client_ID, "@R_ID", T_I_ID.Text)
            If dtm.Rows.Count > 0 Then
                Dim Old_Amount As Double = Val_Of(dtm.Rows(0)(0))
                Run_Sql("Update Client_Statement set balance_after=balance_before+@Amount,Debit=@Amount where Reference='INVOICE' and C_ID=@C_ID and R_ID=@R_ID",
                    "@Amount", Val_Of(Total_After_Tax), "@C_ID", Client_ID, "@R_ID", T_I_ID.Text)
                Run_Sql("Update Clients set Last_Transaction_Date=@Now,Account_Balance=Account_Balance+@Amount-@Old_Amount where ID=@C_ID",
                    "@Now", CStr(Now()), "@Amount", Val_Of(Total_After_Tax), "@Old_Amount", Old_Amount, "@C_ID", Client_ID)
                Exit Sub
            End If
        End If

        If Credit_Invoice Then
            Balance_After = CStr(Val_Of(Balance_Before) + Val_Of(Total_After_Tax))
            Run_Sql(" Insert Into Client_Statement (Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,C_ID,R_ID,Priority) values (@Warehouse,@Entry_Date,@Debit,'0',@Balance_Before,@Balance_After,'INVOICE',@C_ID,@R_ID,'2')",
                "@Warehouse", If(Warehouse, ""), "@Entry_Date", CStr(Now()), "@Debit", Total_After_Tax, "@Balance_Before", Balance_Before,
                "@Balance_After", Balance_After, "@C_ID", Client_ID, "@R_ID", T_I_ID.Text)
            Run_Sql("Update Clients set Last_Transaction_Date=@Now, Account_Balance=@Balance_After where ID=@C_ID",
                "@Now", CStr(Now()), "@Balance_After", Balance_After, "@C_ID", Client_ID)
            Run_Sql("Update Order_Main set Payment_Flag='0' where O_ID=@O_ID and Operation_Day=@Operation_Day and Operation_Day_Order_ID=@Operation_Day_Order_ID and Shift_ID=@Shift_ID",
                "@O_ID", T_O_ID.Text, "@Operation_Day", T_Operation_Day.Text, "@Operation_Day_Order_ID", T_Operation_Day_Order_ID.Text, "@Shift_ID", T_Shift_ID.Text)
            Exit Sub
        End If

        ' Paid now.
        Dim Type As String
        If CB_Payment_Method.Text = "VISA" Then
            Type = "CREDIT CARD"
        Else
            Type = "CASH"
        End If
        Dim USD As Double = Val_Of(T_Paid_USD.Text)
        Dim LBP As Double = Val_Of(T_Paid_LBP.Text)
        Dim Paid As Double = USD + From_Secondary(LBP)
        If Paid = 0 Then Paid = Val_Of(Total_After_Tax)
        Dim dtr As DataTable = Read_Table(" select max(receipt_number) FROM Payment_Details ")
        Dim Last As String = Text_Of(dtr.Rows(0)(0), "")
        If Last = "" Then
            Receipt_Number = "1"
        Else
            Receipt_Number = CStr(CLng(Val_Of(Last)) + 1)
        End If
        Run_Sql("insert into payment_details (Counter,Warehouse,Receipt_Number,C_ID,O_Date,operation_day,operation_day_order_id,Shift_Id,O_ID,Total,type,Amount_USD,Amount_LBP,Exchange_Rate,Total_Amount) values (@Counter,@Warehouse,@Receipt_Number,@C_ID,@O_Date,@Operation_Day,@Operation_Day_Order_ID,@Shift_ID,@O_ID,@Total,@Type,@Amount_USD,@Amount_LBP,@Exchange_Rate,@Total_Amount)",
            "@Counter", If(Frm_Main.Counter, ""), "@Warehouse", If(Warehouse, ""), "@Receipt_Number", Receipt_Number, "@C_ID", If(Client_ID = "", "0", Client_ID),
            "@O_Date", CStr(Now()), "@Operation_Day", T_Operation_Day.Text, "@Operation_Day_Order_ID", T_Operation_Day_Order_ID.Text, "@Shift_ID", T_Shift_ID.Text,
            "@O_ID", T_O_ID.Text, "@Total", Total_After_Tax, "@Type", Type, "@Amount_USD", USD, "@Amount_LBP", LBP,
            "@Exchange_Rate", CStr(Frm_Main.LBP_RATE_SELL), "@Total_Amount", Paid)
        Run_Sql("Update Order_Main set Payment_Flag='1' where O_ID=@O_ID and Operation_Day=@Operation_Day and Operation_Day_Order_ID=@Operation_Day_Order_ID and Shift_ID=@Shift_ID",
            "@O_ID", T_O_ID.Text, "@Operation_Day", T_Operation_Day.Text, "@Operation_Day_Order_ID", T_Operation_Day_Order_ID.Text, "@Shift_ID", T_Shift_ID.Text)

        If Type = "CASH" And ConfigurationManager.AppSettings.Get("Funds") = "True" Then
            Save_Funds(Paid)
        End If
    End Sub

    ''' <summary>
    ''' Appends a funds snapshot with the cashier cash grown by the amount paid, and its
    ''' Fund_Statement line, as the receipt voucher does.
    ''' </summary>
    Sub Save_Funds(Paid As Double)
        Dim dtf As DataTable = Read_Table("Select TOP (5) Safe_Cash, Cashier_Cash,Safe_Cheques,Cashier_Cheques from Funds order by ID desc")
        Dim Safe_Cash As Double = 0, Cashier_Cash As Double = 0, Safe_Cheques As Double = 0, Cashier_Cheques As Double = 0
        If dtf.Rows.Count > 0 Then
            Safe_Cash = Val_Of(dtf.Rows(0)(0))
            Cashier_Cash = Val_Of(dtf.Rows(0)(1))
            Safe_Cheques = Val_Of(dtf.Rows(0)(2))
            Cashier_Cheques = Val_Of(dtf.Rows(0)(3))
        End If
        Dim Cashier_Cash_After As Double = Cashier_Cash + Paid
        Dim Entry_Date As String = CStr(Now())
        Run_Sql("Insert into funds(Warehouse,Safe_Cash,Cashier_Cash,Safe_Cheques,Cashier_Cheques,Last_modified,Modified_By) values (@Warehouse,@Safe_Cash,@Cashier_Cash,@Safe_Cheques,@Cashier_Cheques,@Last_Modified,@Modified_By)",
            "@Warehouse", If(Warehouse, ""), "@Safe_Cash", Safe_Cash, "@Cashier_Cash", Cashier_Cash_After, "@Safe_Cheques", Safe_Cheques,
            "@Cashier_Cheques", Cashier_Cheques, "@Last_Modified", Entry_Date, "@Modified_By", Frm_Login.T_USER.Text.ToUpper)
        Run_Sql(" Insert Into Fund_Statement (Warehouse,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Warehouse,@Name,@Entry_Date,@Debit,'0',@Balance_Before,@Balance_After,'Cashier','Sales Invoice',N'CASH',@Notes,'3')",
            "@Warehouse", If(Warehouse, ""), "@Name", If(Client, ""), "@Entry_Date", Entry_Date, "@Debit", Paid, "@Balance_Before", Cashier_Cash,
            "@Balance_After", Cashier_Cash_After, "@Notes", T_I_ID.Text)
    End Sub

    ''' <summary>
    ''' Refills Z_Receipt / Z_Receipt_Details with this invoice alone and opens the print form the
    ''' settings choose: dynamic layouts first, then "Print Invoice" (A4, A4_Full, A4_LBP), else the
    ''' thermal invoice. The gift invoice is printed instead when Gift is ticked.
    ''' </summary>
    Public Sub Print_Invoice()
        Run_Sql("truncate table Z_Receipt")
        Run_Sql("truncate table Z_Receipt_Details")
        Total_Excise_Tax = "0"
        Total_State_Tax = CStr(Val_Of(T_Total.Text) * Val_Of(Frm_Main.State_Tax) * 0.01)
        Total_Additional_Tax = CStr(Val_Of(T_Total.Text) * Val_Of(Frm_Main.Additional_Tax) * 0.01)
        Total_After_Tax = CStr(Val_Of(T_Total.Text) + Val_Of(Total_State_Tax) + Val_Of(Total_Additional_Tax))
        Dim Total_Tax As String = CStr(Val_Of(Total_State_Tax) + Val_Of(Total_Additional_Tax))
        Dim Final_Total_USD As String = "0"
        Dim Final_Total_LBP As String = "0"
        If Val_Of(Total_After_Tax) >= 1 And Frm_Main.LBP_RATE_SELL <> 0 Then
            ' The total is in the main currency (LBP under Multiply, else USD); only the other is converted.
            If ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
                Final_Total_USD = CStr(To_Secondary(Val_Of(Total_After_Tax)))
                Final_Total_LBP = Total_After_Tax
            Else
                Final_Total_USD = Total_After_Tax
                Final_Total_LBP = CStr(To_Secondary(Val_Of(Total_After_Tax)))
            End If
        End If
        Dim Invoice_txt As String
        Try
            Invoice_txt = New ToWord(Convert.ToDecimal(Val_Of(Total_After_Tax)), currencies(0)).ConvertToEnglish()
        Catch
            Invoice_txt = String.Empty
        End Try
        Dim B4 As Double = Val_Of(Before_Discount)
        Dim Disc_Amount As String = CStr(Math.Round(B4 - Val_Of(T_Total.Text), 2))
        Dim Client_Name As String = If(Client, "")
        If C_ID = "" Or C_ID = "0" Then Client_Name = ""
        Run_Sql("Insert into Z_Receipt (O_ID,O_Date,Subtotal,Discount,Total,I_ID,Client,C_ID,State_Tax,Excise_Tax,Additional_Tax,Total_After_Tax,Total_Tax,Total_USd,Total_LBP,Invoice_txt,MOF,Address,Phone,Before_Discount,Discount_Amount) values (@O_ID,@O_Date,@Subtotal,@Discount,@Total,@I_ID,@Client,@C_ID,@State_Tax,@Excise_Tax,@Additional_Tax,@Total_After_Tax,@Total_Tax,@Total_USD,@Total_LBP,@Invoice_txt,@MOF,@Address,@Phone,@Before_Discount,@Discount_Amount)",
            "@O_ID", T_O_ID.Text, "@O_Date", T_Entry_Date.Text, "@Subtotal", T_S_Total.Text, "@Discount", T_Discount.Text, "@Total", T_Total.Text,
            "@I_ID", T_I_ID.Text, "@Client", Client_Name, "@C_ID", If(C_ID = "" Or C_ID Is Nothing, "0", C_ID), "@State_Tax", Total_State_Tax, "@Excise_Tax", Total_Excise_Tax,
            "@Additional_Tax", Total_Additional_Tax, "@Total_After_Tax", Total_After_Tax, "@Total_Tax", Total_Tax, "@Total_USD", Final_Total_USD,
            "@Total_LBP", Final_Total_LBP, "@Invoice_txt", Invoice_txt, "@MOF", MOF, "@Address", Address, "@Phone", Mobile,
            "@Before_Discount", B4, "@Discount_Amount", Disc_Amount)
        Dim dt As DataTable = TryCast(DG2.DataSource, DataTable)
        If dt IsNot Nothing Then
            For Each r As DataRow In dt.Rows
                Dim Barcode As String
                If Text_Of(r(8), "") = "SERVICE" Then
                    Barcode = "SERVICE"
                Else
                    Dim dtb As DataTable = Read_Table("Select Barcode from stock where id=@ID", "@ID", Text_Of(r(7), "0"))
                    Barcode = If(dtb.Rows.Count > 0, Text_Of(dtb.Rows(0)(0), ""), "")
                End If
                If Barcode = "0" Then Barcode = ""
                Run_Sql("insert into Z_Receipt_Details (Description,Price,Qty,Total_Price,Item_Discount,Final_Price,Barcode) values (@Description,@Price,@Qty,@Total_Price,@Item_Discount,@Final_Price,@Barcode)",
                    "@Description", Text_Of(r(0), ""), "@Price", Val_Of(r(1)), "@Qty", Val_Of(r(2)), "@Total_Price", Val_Of(r(3)),
                    "@Item_Discount", Val_Of(r(4)), "@Final_Price", Val_Of(r(5)), "@Barcode", Barcode)
            Next
        End If

        If CB_Print_Invoice.Checked = True Then
            If CB_Gift.Checked = True Then
                Frm_Print_Gift_Invoice.Show()
            ElseIf Frm_Main.Dynamic_Print_Layouts = "1" Then
                Frm_Print_Invoice_Dynamic.I_ID = T_I_ID.Text
                Frm_Print_Invoice_Dynamic.Entry_Date = T_Entry_Date.Text
                Frm_Print_Invoice_Dynamic.Email = Email
                Frm_Print_Invoice_Dynamic.InvoiceID = T_I_ID.Text
                Frm_Print_Invoice_Dynamic.Show()
            ElseIf ConfigurationManager.AppSettings.Get("Print Invoice") = "A4" Then
                Frm_Print_Invoice_A4.Show()
            ElseIf ConfigurationManager.AppSettings.Get("Print Invoice") = "A4_Full" Then
                Frm_Print_Invoice_A4_Full.Show()
            ElseIf ConfigurationManager.AppSettings.Get("Print Invoice") = "A4_LBP" Then
                Frm_Print_Invoice_A4_LBP.Show()
            Else
                Frm_Print_Invoice.Show()
            End If
        End If
        If CB_Send_Email.Checked = True And Email <> "" Then
            Frm_Print_Invoice_Dynamic.I_ID = T_I_ID.Text
            Frm_Print_Invoice_Dynamic.Entry_Date = T_Entry_Date.Text
            Frm_Print_Invoice_Dynamic.Email = Email
            Frm_Print_Invoice_Dynamic.InvoiceID = T_I_ID.Text
            Frm_Print_Invoice_Dynamic.Show()
        End If
        If CB_Send_SMS.Checked = True Then
            Send_SMS_To_Client()
        End If
    End Sub

    ''' <summary>
    ''' Sends the total to the client's mobile through the SMS gateway, as the quotation closer
    ''' does; any failure is swallowed so closing carries on.
    ''' </summary>
    Sub Send_SMS_To_Client()
        Try
            Dim Number As String = Mobile
            If Number.StartsWith("03") And Number.Length = 8 Then
                Number = "961" & Number.Substring(1, 7)
            ElseIf Number.Length = 8 Then
                Number = "961" & Number
            Else
                Exit Sub
            End If
            Dim dt As DataTable = Read_Table(" select max(Bulk_ID) from Bulk_SMS_Details ")
            Dim Bulk_ID As String = Text_Of(dt.Rows(0)(0), "")
            If Bulk_ID = "" Then
                Bulk_ID = "1"
            Else
                Bulk_ID = CStr(CLng(Val_Of(Bulk_ID)) + 1)
            End If
            Dim SMS_BODY As String = ConfigurationManager.AppSettings.Get("SMS Invoice1") & T_Total.Text & Chr(13) & Chr(10) & ConfigurationManager.AppSettings.Get("SMS Invoice2")
            Cls_Send_SMS_Broadnet.FnSendSMSType3(Bulk_ID, Number, SMS_BODY, Frm_Main.Sender_ID)
        Catch
        End Try
    End Sub

    Private Sub T_Discount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Discount.KeyPress
        ' Digits, backspace and one dot; the value may not exceed 100.
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        ElseIf Char.IsNumber(e.KeyChar) Or e.KeyChar = "." Then
            Dim Temp_Value As String = T_Discount.Text + e.KeyChar.ToString
            e.Handled = Not (IsNumeric(Temp_Value) AndAlso CDbl(Temp_Value) <= 100)
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub T_Discount_TextChanged(sender As Object, e As EventArgs) Handles T_Discount.TextChanged
        Trigger_Discounts()
    End Sub

    ''' <summary>
    ''' Total = subtotal less the percentage (250 at 10 gives 225), while DISC_Flag is 0.
    ''' </summary>
    Sub Trigger_Discounts()
        Try
            If DISC_Flag = 0 Then
                If T_Discount.Text = "" Then
                    T_Total.Text = T_S_Total.Text
                    T_Discount.Text = "0"
                ElseIf T_Discount.Text = "0" Then
                    T_Total.Text = T_S_Total.Text
                    T_Remarks_Visible(T_Remarks.Text <> "")
                Else
                    T_Total.Text = CStr(Math.Round(CDbl(T_S_Total.Text) - CDbl(T_Discount.Text) * CDbl(T_S_Total.Text) / 100, 2))
                End If
            End If
            Fill_Paid_Amounts()
        Catch
        End Try
    End Sub

    Sub T_Remarks_Visible(Show As Boolean)
        L_Remarks.Visible = Show Or Receiver = "Report"
        T_Remarks.Visible = Show Or Receiver = "Report"
    End Sub

    Private Sub T_Total_TextChanged(sender As Object, e As EventArgs) Handles T_Total.TextChanged
        T_Remarks_Visible(True)
    End Sub

    Private Sub T_Total_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Total.KeyPress, T_Paid_USD.KeyPress, T_Paid_LBP.KeyPress
        Dim Box As TextBox = CType(sender, TextBox)
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        ElseIf e.KeyChar = "." Then
            e.Handled = Box.Text.IndexOf(".") > -1
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub T_Remarks_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Remarks.KeyPress
        ' The apostrophe cannot be typed into remarks.
        e.Handled = (Asc(e.KeyChar) = 39)
    End Sub

    Private Sub B_Calculate_Discount_Click(sender As Object, e As EventArgs) Handles B_Calculate_Discount.Click
        ' Derives the percentage from a typed total: subtotal 200 and total 175 give 12.5.
        If Not IsNumeric(T_S_Total.Text) Or Not IsNumeric(T_Total.Text) Then Exit Sub
        If CDbl(T_S_Total.Text) = 0 Then Exit Sub
        DISC_Flag = 1
        T_Discount.Text = CStr(Math.Round((CDbl(T_S_Total.Text) - CDbl(T_Total.Text)) / (CDbl(T_S_Total.Text) * 0.01), 2))
        If CDbl(T_Discount.Text) > 100 Or CDbl(T_Discount.Text) < 0 Then
            DISC_Flag = 0
            T_Discount.Text = "0"
        End If
        Fill_Paid_Amounts()
    End Sub

    Private Sub CB_Manager_Clearance_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Manager_Clearance.CheckedChanged
        L_Access_Card.Visible = CB_Manager_Clearance.Checked
        T_Access_Card.Visible = CB_Manager_Clearance.Checked
        If CB_Manager_Clearance.Checked Then
            T_Access_Card.Clear()
            T_Access_Card.Focus()
        End If
    End Sub

    Private Sub T_Access_Card_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Access_Card.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        ElseIf Asc(e.KeyChar) = 13 Then
            e.Handled = True
            Check_Manager_Access()
        End If
    End Sub

    ''' <summary>
    ''' The card code must match exactly one user with access right 1 or 2 to unlock discounts;
    ''' the manager's name becomes the remark.
    ''' </summary>
    Public Sub Check_Manager_Access()
        Dim dt As DataTable = Read_Table(" select Access_Right,User_Name from users where Code=@Code", "@Code", T_Access_Card.Text)
        If dt.Rows.Count = 1 Then
            Dim Access_Right As String = Text_Of(dt.Rows(0)(0), "").Trim
            If Access_Right = "1" Or Access_Right = "2" Then
                CB_Manager_Clearance.Checked = False
                T_Discount.Enabled = True
                B_Calculate_Discount.Enabled = True
                T_Total.Enabled = True
                T_Remarks.Text = Text_Of(dt.Rows(0)(1), "").ToUpper
            Else
                LocalizedMsgBox("Access is allowed for managers only")
                T_Access_Card.Clear()
            End If
        Else
            LocalizedMsgBox("Invalid Access Code")
            T_Access_Card.Clear()
        End If
    End Sub

    Private Sub Frm_Operation_Close_Order_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The order is already closed (O_Status 1) by the caller, so it must get its invoice first.
        If Skip_Close_Confirmation <> 1 And e.CloseReason = CloseReason.UserClosing Then
            LocalizedMsgBox("You Need to save the Invoice before you close this page")
            e.Cancel = True
        End If
    End Sub

#Region "Database helpers"
    Private Function Make_Command(Text As String, Pairs() As Object) As SqlCommand
        Dim c As New SqlCommand(Text, con)
        If transaction IsNot Nothing Then c.Transaction = transaction
        For i As Integer = 0 To Pairs.Length - 2 Step 2
            c.Parameters.AddWithValue(CStr(Pairs(i)), If(Pairs(i + 1), CObj(DBNull.Value)))
        Next
        Return c
    End Function

    Private Function Read_Table(Text As String, ParamArray Pairs() As Object) As DataTable
        Dim dt As New DataTable
        Dim Opened As Boolean = (con.State = ConnectionState.Closed)
        If Opened Then con.Open()
        Try
            adp = New SqlDataAdapter(Make_Command(Text, Pairs))
            adp.Fill(dt)
        Finally
            If Opened Then con.Close()
        End Try
        Return dt
    End Function

    Private Sub Run_Sql(Text As String, ParamArray Pairs() As Object)
        Dim Opened As Boolean = (con.State = ConnectionState.Closed)
        If Opened Then con.Open()
        Try
            cmd = Make_Command(Text, Pairs)
            cmd.ExecuteNonQuery()
        Finally
            If Opened Then con.Close()
        End Try
    End Sub

    Private Shared Function Text_Of(Value As Object, Fallback As String) As String
        If Value Is Nothing OrElse IsDBNull(Value) Then Return Fallback
        Return Value.ToString
    End Function

    Private Shared Function Val_Of(Value As Object) As Double
        If Value Is Nothing OrElse IsDBNull(Value) Then Return 0
        Dim s As String = Value.ToString.Trim
        If s = "" Or Not IsNumeric(s) Then Return 0
        Return CDbl(s)
    End Function
#End Region
End Class
