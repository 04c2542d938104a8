Imports System.Configuration
Imports System.Data.SqlClient
''' <summary>
''' Takes the payment of a closed but unpaid sales order (Order_Main Payment_Flag '0'), picked in
''' Frm_Lookup_Order_Payment. Pay writes a Payment_Details row, sets Payment_Flag '1' and, for an
''' order that was put on the client's account (a credit invoice), a Receipt Voucher line in
''' Client_Statement that takes the amount off the client's balance. Cash also goes to the funds
''' when "Funds" is on. Same tables and rules as Frm_Operation_Close_Order.
''' </summary>
Public Class Frm_Operations_Order_Payment
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim transaction As SqlTransaction
    Public Receiver As String
    Public C_ID As String
    Public Client_Room As String
    Public I_ID As String
    Public A_ID As String
    Public Col_ID As String
    Dim Client_Name As String
    Dim Operation_Day As String
    Dim Operation_Day_Order_ID As String
    Dim Shift_ID As String
    Dim Warehouse As String
    Dim Prefix As String
    Dim Total_After_Tax As Double

    Private Sub Frm_Operations_Order_Payment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        CB_Payment_Method.DropDownStyle = ComboBoxStyle.DropDownList
        CB_Payment_Method.Items.Clear()
        CB_Payment_Method.Items.Add("CASH")
        CB_Payment_Method.Items.Add("VISA")
        If Receiver = "VISA" Then
            CB_Payment_Method.Text = "VISA"
        Else
            CB_Payment_Method.Text = "CASH"
        End If
        If Frm_Main.Main_Currency_Label <> "" Then L_Paid_USD.Text = "Paid " & Frm_Main.Main_Currency_Label
        If Frm_Main.Secondary_Currency_Label <> "" And Frm_Main.Secondary_Currency_Label <> "-" Then L_Paid_LBP.Text = "Paid " & Frm_Main.Secondary_Currency_Label
        CB_Print_Invoice.Checked = (ConfigurationManager.AppSettings.Get("Print Default") = "True")
        Load_Order()
    End Sub

    ''' <summary>
    ''' Reads the order header (by order and invoice number) and its lines.
    ''' </summary>
    Sub Load_Order()
        Dim dt As DataTable = Read_Table(" select O.O_Date,O.Total_After_Tax,O.Operation_Day,O.Operation_Day_Order_ID,O.Shift_ID,O.Warehouse,O.Payment_Flag,C.Name,O.Prefix from Order_Main O left join Clients C on C.ID=O.C_ID where O.O_ID=@O_ID and O.I_ID=@I_ID and O.delete_flag='0' ",
            "@O_ID", T_O_ID.Text, "@I_ID", If(I_ID, "0"))
        If dt.Rows.Count = 0 Then
            L_Status.Text = "Order not found"
            B_Pay.Enabled = False
            Exit Sub
        End If
        Dim r As DataRow = dt.Rows(0)
        T_I_ID.Text = If(I_ID, "")
        T_Entry_Date.Text = Text_Of(r(0), "")
        Total_After_Tax = Val_Of(r(1))
        T_Total.Text = CStr(Total_After_Tax)
        Operation_Day = Text_Of(r(2), "")
        Operation_Day_Order_ID = Text_Of(r(3), "")
        Shift_ID = Text_Of(r(4), "")
        Warehouse = Text_Of(r(5), "")
        Client_Name = Text_Of(r(7), "")
        Prefix = Text_Of(r(8), "")
        T_Client.Text = Client_Name
        If Text_Of(r(6), "").Trim = "1" Then
            L_Status.Text = "Order already paid"
            B_Pay.Enabled = False
        End If
        T_Paid_USD.Text = CStr(Total_After_Tax)
        T_Paid_LBP.Text = "0"
        DG2.DataSource = Read_Table(" select Description as [ITEM],PRICE,qty,Total_Price,Item_Discount,Final_Price FROM Order_Details where O_ID=@O_ID and Operation_Day=@Operation_Day and operation_day_order_id=@Operation_Day_Order_ID and Shift_ID=@Shift_ID and delete_flag='0' order by Description asc ",
            "@O_ID", T_O_ID.Text, "@Operation_Day", Operation_Day, "@Operation_Day_Order_ID", Operation_Day_Order_ID, "@Shift_ID", Shift_ID)
    End Sub

    Function From_Secondary(Amount As Double) As Double
        If Frm_Main.LBP_RATE_SELL = 0 Then Return Amount
        If ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
            Return Amount * Frm_Main.LBP_RATE_SELL
        End If
        Return Amount / Frm_Main.LBP_RATE_SELL
    End Function

    Private Sub Amount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Paid_USD.KeyPress, T_Paid_LBP.KeyPress
        Dim Box As TextBox = CType(sender, TextBox)
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        ElseIf e.KeyChar = "." Then
            e.Handled = Box.Text.IndexOf(".") > -1
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Records the payment. The amounts typed in both currencies must cover the order total.
    ''' </summary>
    Private Sub B_Pay_Click(sender As Object, e As EventArgs) Handles B_Pay.Click
        Dim USD As Double = Val_Of(T_Paid_USD.Text)
        Dim LBP As Double = Val_Of(T_Paid_LBP.Text)
        Dim Paid As Double = USD + From_Secondary(LBP)
        If Paid <= 0 Then
            LocalizedMsgBox("Payment Amount is mandatory")
            Exit Sub
        End If
        If Math.Round(Paid, 2) < Math.Round(Total_After_Tax, 2) Then
            LocalizedMsgBox("Paid amount is less than the order total")
            Exit Sub
        End If
        Dim Type As String = If(CB_Payment_Method.Text = "VISA", "CREDIT CARD", "CASH")
        Dim Client_ID As String = If(C_ID, "")
        Dim Receipt_Number As String
        Try
            con.Open()
            transaction = con.BeginTransaction()
            Dim dtf As DataTable = Read_Table("select Payment_Flag from Order_Main where O_ID=@O_ID and I_ID=@I_ID and Operation_Day=@Operation_Day and Operation_Day_Order_ID=@Operation_Day_Order_ID and Shift_ID=@Shift_ID",
                "@O_ID", T_O_ID.Text, "@I_ID", T_I_ID.Text, "@Operation_Day", Operation_Day, "@Operation_Day_Order_ID", Operation_Day_Order_ID, "@Shift_ID", Shift_ID)
            If dtf.Rows.Count = 0 OrElse Text_Of(dtf.Rows(0)(0), "").Trim = "1" Then
                Throw New Exception("Order already paid")
            End If
            Dim dtr As DataTable = Read_Table(" select max(receipt_number) FROM Payment_Details ")
            Dim Last As String = Text_Of(dtr.Rows(0)(0), "")
            Receipt_Number = If(Last = "", "1", CStr(CLng(Val_Of(Last)) + 1))
            Run_Sql("insert into payment_details (Counter,Warehouse,Receipt_Number,C_ID,O_Date,operation_day,operation_day_order_id,Shift_Id,O_ID,Total,type,Amount_USD,Amount_LBP,Exchange_Rate,Total_Amount) values (@Counter,@Warehouse,@Receipt_Number,@C_ID,@O_Date,@Operation_Day,@Operation_Day_Order_ID,@Shift_ID,@O_ID,@Total,@Type,@Amount_USD,@Amount_LBP,@Exchange_Rate,@Total_Amount)",
                "@Counter", If(Frm_Main.Counter, ""), "@Warehouse", Warehouse, "@Receipt_Number", Receipt_Number, "@C_ID", If(Client_ID = "", "0", Client_ID),
                "@O_Date", CStr(Now()), "@Operation_Day", Frm_Main.T_Operation_Day.Text, "@Operation_Day_Order_ID", Frm_Main.T_Operation_Day_Order_ID.Text, "@Shift_ID", Frm_Main.T_Shift_ID.Text,
                "@O_ID", T_O_ID.Text, "@Total", Total_After_Tax, "@Type", Type, "@Amount_USD", USD, "@Amount_LBP", LBP,
                "@Exchange_Rate", CStr(Frm_Main.LBP_RATE_SELL), "@Total_Amount", Total_After_Tax)
            Run_Sql("Update Order_Main set Payment_Flag='1',Payment_Method=@Payment_Method where O_ID=@O_ID and I_ID=@I_ID and Operation_Day=@Operation_Day and Operation_Day_Order_ID=@Operation_Day_Order_ID and Shift_ID=@Shift_ID",
                "@Payment_Method", CB_Payment_Method.Text, "@O_ID", T_O_ID.Text, "@I_ID", T_I_ID.Text, "@Operation_Day", Operation_Day, "@Operation_Day_Order_ID", Operation_Day_Order_ID, "@Shift_ID", Shift_ID)

            ' A credit invoice put the total on the client's account; the payment takes it off.
            Dim dts As DataTable = Read_Table("select count(ID) from Client_Statement where Reference='INVOICE' and C_ID=@C_ID and R_ID=@R_ID", "@C_ID", Client_ID, "@R_ID", T_I_ID.Text)
            If Client_ID <> "" And Client_ID <> "0" AndAlso Val_Of(dts.Rows(0)(0)) > 0 Then
                Dim dtb As DataTable = Read_Table("select account_Balance from Clients where ID=@C_ID", "@C_ID", Client_ID)
                Dim Balance_Before As Double = If(dtb.Rows.Count > 0, Val_Of(dtb.Rows(0)(0)), 0)
                Dim Balance_After As Double = Balance_Before - Total_After_Tax
                Run_Sql(" Insert Into Client_Statement (Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,C_ID,R_ID,Priority) values (@Warehouse,@Entry_Date,'0',@Credit,@Balance_Before,@Balance_After,'Receipt Voucher',@C_ID,@R_ID,'3')",
                    "@Warehouse", Warehouse, "@Entry_Date", CStr(Now()), "@Credit", Total_After_Tax, "@Balance_Before", Balance_Before,
                    "@Balance_After", Balance_After, "@C_ID", Client_ID, "@R_ID", Receipt_Number)
                Run_Sql("Update Clients set Last_Transaction_Date=@Now, account_balance=@Balance_After where id=@C_ID",
                    "@Now", CStr(Now()), "@Balance_After", Balance_After, "@C_ID", Client_ID)
            End If

            If Type = "CASH" And ConfigurationManager.AppSettings.Get("Funds") = "True" Then
                Dim dtfu As DataTable = Read_Table("Select TOP (5) Safe_Cash, Cashier_Cash,Safe_Cheques,Cashier_Cheques from Funds order by ID desc")
                Dim Safe_Cash As Double = 0, Cashier_Cash As Double = 0, Safe_Cheques As Double = 0, Cashier_Cheques As Double = 0
                If dtfu.Rows.Count > 0 Then
                    Safe_Cash = Val_Of(dtfu.Rows(0)(0))
                    Cashier_Cash = Val_Of(dtfu.Rows(0)(1))
                    Safe_Cheques = Val_Of(dtfu.Rows(0)(2))
                    Cashier_Cheques = Val_Of(dtfu.Rows(0)(3))
                End If
                Dim Entry_Date As String = CStr(Now())
                Run_Sql("Insert into funds(Warehouse,Safe_Cash,Cashier_Cash,Safe_Cheques,Cashier_Cheques,Last_modified,Modified_By) values (@Warehouse,@Safe_Cash,@Cashier_Cash,@Safe_Cheques,@Cashier_Cheques,@Last_Modified,@Modified_By)",
                    "@Warehouse", Warehouse, "@Safe_Cash", Safe_Cash, "@Cashier_Cash", Cashier_Cash + Total_After_Tax, "@Safe_Cheques", Safe_Cheques,
                    "@Cashier_Cheques", Cashier_Cheques, "@Last_Modified", Entry_Date, "@Modified_By", Frm_Login.T_USER.Text.ToUpper)
                Run_Sql(" Insert Into Fund_Statement (Warehouse,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Warehouse,@Name,@Entry_Date,@Debit,'0',@Balance_Before,@Balance_After,'Cashier','Order Payment',N'CASH',@Notes,'3')",
                    "@Warehouse", Warehouse, "@Name", Client_Name, "@Entry_Date", Entry_Date, "@Debit", Total_After_Tax, "@Balance_Before", Cashier_Cash,
                    "@Balance_After", Cashier_Cash + Total_After_Tax, "@Notes", Receipt_Number)
            End If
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
        LocalizedMsgBox("Payment done successfully")
        If CB_Print_Invoice.Checked Then
            ' The invoice is reprinted through the order closer in Report mode, as Re-Print Order does.
            Frm_Operation_Close_Order.Receiver = "Report"
            Frm_Operation_Close_Order.T_I_ID.Text = T_I_ID.Text
            Frm_Operation_Close_Order.T_Entry_Date.Text = T_Entry_Date.Text
            Frm_Operation_Close_Order.Client = Client_Name
            Frm_Operation_Close_Order.C_ID = C_ID
            Frm_Operation_Close_Order.T_O_ID.Text = T_O_ID.Text
            Frm_Operation_Close_Order.T_Operation_Day.Text = Operation_Day
            Frm_Operation_Close_Order.T_Operation_Day_Order_ID.Text = Operation_Day_Order_ID
            Frm_Operation_Close_Order.T_Shift_ID.Text = Shift_ID
            Frm_Operation_Close_Order.Prefix = Prefix
            Frm_Operation_Close_Order.Show()
        End If
        Me.Close()
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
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
