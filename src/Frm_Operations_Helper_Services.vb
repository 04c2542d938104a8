Imports System.Configuration
Imports System.Data.SqlClient
''' <summary>
''' Helper (domestic worker) services for a client: placing a helper with a client
''' (Helpers_Operations, the helper's C_ID and Main_Status), charging the client (Client_Statement
''' debit and balance), a helper expense paid to an account (Expenses with H_ID, Supplier_Statement
''' and the account's balance, as Frm_Operations_Expenses_New does) and SMS reminders
''' (Helpers_Reminders). Clients come from LookUp "Helpers Service Client Search" (First_C_ID),
''' "Helpers Operations Client" (C_ID) and "Helpers Operations Client Filter" (C_ID_Filter, then
''' Client_Filter_Search); the expense account from "Account Expense New Helper" (S_ID).
''' </summary>
Public Class Frm_Operations_Helper_Services
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim transaction As SqlTransaction
    Public C_ID As String
    Public First_C_ID As String
    Public C_ID_Filter As String
    Public S_ID As String
    Public Supplier_Balance_Before As String

    Private Sub Frm_Operations_Helper_Services_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        Open_Connection()
        CB_Helper.DataSource = Read_Table("select ID,Name from Helpers where Delete_Flag='0' order by Name asc")
        CB_Helper.DisplayMember = "Name"
        CB_Helper.ValueMember = "ID"
        CB_Helper.DropDownStyle = ComboBoxStyle.DropDownList
        CB_Status.Items.Clear()
        CB_Status.Items.AddRange(New Object() {"Active", "Trial", "Returned", "Finished"})
        CB_Status.Text = "Active"
        DTP_End_Date.Value = Today.AddMonths(1)
        DTP_Reminder_Date.Value = Today.AddMonths(1)
        If C_ID_Filter <> "" Then Client_Filter_Search()
    End Sub

    Sub Open_Connection()
        If con Is Nothing Then
            con = New SqlConnection
            con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        End If
    End Sub

    ''' <summary>
    ''' The operation client: the one picked for the operation, else the searched client.
    ''' </summary>
    Function Operation_Client() As String
        If C_ID <> "" And C_ID IsNot Nothing Then Return C_ID
        Return If(First_C_ID, "")
    End Function

    Function Helper_ID() As String
        If CB_Helper.SelectedValue Is Nothing Then Return ""
        Return CB_Helper.SelectedValue.ToString
    End Function

    ''' <summary>
    ''' Lists the helper operations of the client chosen through the filter lookup.
    ''' </summary>
    Public Sub Client_Filter_Search()
        Open_Connection()
        DG_Operations.DataSource = Read_Table("select HO.ID,H.Name as [Helper],C.Name as [Client],HO.Start_Date,HO.End_Date,HO.Days,HO.Status,HO.Remarks,HO.Entry_Date from Helpers_Operations HO left join Helpers H on H.ID=HO.H_ID left join Clients C on C.ID=HO.C_ID where HO.Delete_Flag='0' and HO.C_ID=@C_ID order by HO.ID desc",
            "@C_ID", If(C_ID_Filter, ""))
    End Sub

    Private Sub B_Client_Click(sender As Object, e As EventArgs) Handles B_Client.Click
        Frm_LookUp.T_Receiver.Text = "Helpers Service Client Search"
        Frm_LookUp.Show()
    End Sub

    Private Sub B_Filter_Client_Click(sender As Object, e As EventArgs) Handles B_Filter_Client.Click
        Frm_LookUp.T_Receiver.Text = "Helpers Operations Client Filter"
        Frm_LookUp.Show()
    End Sub

    Private Sub B_Expense_Account_Click(sender As Object, e As EventArgs) Handles B_Expense_Account.Click
        Frm_LookUp.T_Receiver.Text = "Account Expense New Helper"
        Frm_LookUp.Show()
    End Sub

    Private Sub B_Other_Branches_Click(sender As Object, e As EventArgs) Handles B_Other_Branches.Click
        Frm_Helpers_Search_Other_Branches.Show()
    End Sub

    Private Sub Amount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Charge_Amount.KeyPress, T_Expense_Amount.KeyPress
        Dim Box As TextBox = CType(sender, TextBox)
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        ElseIf e.KeyChar = "." Then
            e.Handled = Box.Text.IndexOf(".") > -1
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub Text_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Remarks.KeyPress, T_Charge_Remarks.KeyPress, T_Expense_Remarks.KeyPress, T_Reminder_Text.KeyPress
        e.Handled = (Asc(e.KeyChar) = 39)
    End Sub

    ''' <summary>
    ''' Places the helper with the client for the chosen period.
    ''' </summary>
    Private Sub B_Save_Operation_Click(sender As Object, e As EventArgs) Handles B_Save_Operation.Click
        Dim Client As String = Operation_Client()
        If Client = "" Then
            LocalizedMsgBox("Client is mandatory")
            Exit Sub
        End If
        If Helper_ID() = "" Then
            LocalizedMsgBox("Helper is mandatory")
            Exit Sub
        End If
        If DTP_End_Date.Value.Date < DTP_Start_Date.Value.Date Then
            LocalizedMsgBox("End Date must be after Start Date")
            Exit Sub
        End If
        Dim Days As Integer = CInt((DTP_End_Date.Value.Date - DTP_Start_Date.Value.Date).TotalDays)
        Dim User As String = Frm_Login.T_USER.Text.ToUpper
        Try
            con.Open()
            transaction = con.BeginTransaction()
            Run_Sql("insert into Helpers_Operations (Entry_Date,H_ID,C_ID,Start_Date,End_Date,Days,Status,Remarks,Delete_Flag,Modified_By) values (@Entry_Date,@H_ID,@C_ID,@Start_Date,@End_Date,@Days,@Status,@Remarks,'0',@Modified_By)",
                "@Entry_Date", CStr(Now()), "@H_ID", Helper_ID(), "@C_ID", Client, "@Start_Date", DTP_Start_Date.Value.ToString("dd MMM yyyy"),
                "@End_Date", DTP_End_Date.Value.ToString("dd MMM yyyy"), "@Days", Days, "@Status", CB_Status.Text, "@Remarks", T_Remarks.Text, "@Modified_By", User)
            Run_Sql("update Helpers set C_ID=@C_ID,Main_Status=@Status,Modified_By=@Modified_By where ID=@H_ID",
                "@C_ID", Client, "@Status", CB_Status.Text, "@Modified_By", User, "@H_ID", Helper_ID())
            transaction.Commit()
        Catch ex As Exception
            Rollback(ex)
            Exit Sub
        End Try
        End_Transaction()
        LocalizedMsgBox("Operation successfully saved")
        C_ID_Filter = Client
        Client_Filter_Search()
    End Sub

    ''' <summary>
    ''' Charges the client: a debit line on his statement and his balance grows by the amount.
    ''' </summary>
    Private Sub B_Save_Charge_Click(sender As Object, e As EventArgs) Handles B_Save_Charge.Click
        Dim Client As String = Operation_Client()
        If Client = "" Then
            LocalizedMsgBox("Client is mandatory")
            Exit Sub
        End If
        Dim Amount As Double = Val_Of(T_Charge_Amount.Text)
        If Amount <= 0 Then
            LocalizedMsgBox("Amount is mandatory")
            Exit Sub
        End If
        Dim Balance_After As Double
        Try
            con.Open()
            transaction = con.BeginTransaction()
            Dim dt As DataTable = Read_Table("select Account_Balance from Clients where ID=@C_ID", "@C_ID", Client)
            If dt.Rows.Count = 0 Then Throw New Exception("Client not found")
            Dim Balance_Before As Double = Val_Of(dt.Rows(0)(0))
            Balance_After = Balance_Before + Amount
            Run_Sql(" Insert Into Client_Statement (Remarks,Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,C_ID,R_ID,Priority) values (@Remarks,@Warehouse,@Entry_Date,@Debit,'0',@Balance_Before,@Balance_After,'HELPER CHARGE',@C_ID,@R_ID,'2')",
                "@Remarks", T_Charge_Remarks.Text, "@Warehouse", If(ConfigurationManager.AppSettings.Get("Default Warehouse"), ""), "@Entry_Date", CStr(Now()),
                "@Debit", Amount, "@Balance_Before", Balance_Before, "@Balance_After", Balance_After, "@C_ID", Client, "@R_ID", Helper_ID())
            Run_Sql("Update Clients set Last_Transaction_Date=@Now, Account_Balance=@Balance_After where ID=@C_ID",
                "@Now", CStr(Now()), "@Balance_After", Balance_After, "@C_ID", Client)
            transaction.Commit()
        Catch ex As Exception
            Rollback(ex)
            Exit Sub
        End Try
        End_Transaction()
        If Client = First_C_ID Then T_Client_Balance.Text = CStr(Balance_After)
        T_Charge_Amount.Text = "0"
        T_Charge_Remarks.Clear()
        LocalizedMsgBox("Charge successfully saved")
    End Sub

    ''' <summary>
    ''' Records an expense for the helper, owed to the chosen account: an Expenses row (next E_ID),
    ''' an EXPENSE credit on the account's statement and the account's balance.
    ''' </summary>
    Private Sub B_Save_Expense_Click(sender As Object, e As EventArgs) Handles B_Save_Expense.Click
        If S_ID = "" Or S_ID Is Nothing Then
            LocalizedMsgBox("Account is mandatory")
            Exit Sub
        End If
        If Helper_ID() = "" Then
            LocalizedMsgBox("Helper is mandatory")
            Exit Sub
        End If
        Dim Amount As Double = Val_Of(T_Expense_Amount.Text)
        If Amount <= 0 Then
            LocalizedMsgBox("Amount is mandatory")
            Exit Sub
        End If
        Dim Now_Text As String = CStr(Now())
        Dim Warehouse As String = If(ConfigurationManager.AppSettings.Get("Default Warehouse"), "")
        Try
            con.Open()
            transaction = con.BeginTransaction()
            Dim de As DataTable = Read_Table(" select max(E_ID) FROM Expenses ")
            Dim Last As String = Text_Of(de.Rows(0)(0), "")
            Dim E_ID As String = If(Last = "", "1", CStr(CLng(Val_Of(Last)) + 1))
            Run_Sql("Insert into Expenses (H_ID,Tenant,operation_day,operation_day_order_id,Shift_Id,E_ID,Entry_Date,Value_Date,Delete_Flag,Warehouse,modified_by,Amount_USD,Amount_LBP,Rate,Total,Expense_Type,Remarks,S_ID) values (@H_ID,@Tenant,@Operation_Day,@Operation_Day_Order_ID,@Shift_ID,@E_ID,@Entry_Date,@Value_Date,'0',@Warehouse,@Modified_By,@Amount,'0',@Rate,@Amount,'Helper',@Remarks,@S_ID)",
                "@H_ID", Helper_ID(), "@Tenant", If(Frm_Main.Tenant, ""), "@Operation_Day", Frm_Main.T_Operation_Day.Text, "@Operation_Day_Order_ID", Frm_Main.T_Operation_Day_Order_ID.Text,
                "@Shift_ID", Frm_Main.T_Shift_ID.Text, "@E_ID", E_ID, "@Entry_Date", Now_Text, "@Value_Date", Today.ToString("dd MMM yyyy"), "@Warehouse", Warehouse,
                "@Modified_By", Frm_Login.T_USER.Text.ToUpper, "@Amount", Amount, "@Rate", CStr(Frm_Main.LBP_RATE_SELL), "@Remarks", T_Expense_Remarks.Text, "@S_ID", S_ID)
            Dim ds As DataTable = Read_Table("Select Account_Balance from suppliers where ID=@S_ID", "@S_ID", S_ID)
            Dim Before As Double = If(ds.Rows.Count > 0, Val_Of(ds.Rows(0)(0)), Val_Of(Supplier_Balance_Before))
            Run_Sql(" Insert Into Supplier_Statement (warehouse,Entry_date,Debit,Credit,balance_before,Balance_After,Reference,S_ID,R_ID,Priority,Remarks) values (@Warehouse,@Entry_Date,'0',@Credit,@Balance_Before,@Balance_After,'EXPENSE',@S_ID,@R_ID,'2',@Remarks)",
                "@Warehouse", Warehouse, "@Entry_Date", Now_Text, "@Credit", Amount, "@Balance_Before", Before, "@Balance_After", Before + Amount,
                "@S_ID", S_ID, "@R_ID", E_ID, "@Remarks", T_Expense_Remarks.Text)
            Run_Sql(" Update Suppliers Set Account_Balance=@Account_Balance where ID=@S_ID", "@Account_Balance", Before + Amount, "@S_ID", S_ID)
            Supplier_Balance_Before = CStr(Before + Amount)
            transaction.Commit()
        Catch ex As Exception
            Rollback(ex)
            Exit Sub
        End Try
        End_Transaction()
        T_Expense_Amount.Text = "0"
        T_Expense_Remarks.Clear()
        LocalizedMsgBox("Expense successfully saved")
    End Sub

    ''' <summary>
    ''' An SMS reminder for the client about the helper, on the chosen date.
    ''' </summary>
    Private Sub B_Save_Reminder_Click(sender As Object, e As EventArgs) Handles B_Save_Reminder.Click
        Dim Client As String = Operation_Client()
        If Client = "" Then
            LocalizedMsgBox("Client is mandatory")
            Exit Sub
        End If
        If T_Reminder_Text.Text.Trim = "" Then
            LocalizedMsgBox("Reminder is mandatory")
            Exit Sub
        End If
        Dim Months As Integer = CInt(Math.Max(0, DateDiff(DateInterval.Month, Today, DTP_Reminder_Date.Value.Date)))
        Run_Sql("insert into Helpers_Reminders (Entry_Date,H_ID,C_ID,Delete_Flag,Modified_By,SMS_Type,SMS_Body,Reminder_Date,Num_Month) values (@Entry_Date,@H_ID,@C_ID,'0',@Modified_By,'Reminder',@SMS_Body,@Reminder_Date,@Num_Month)",
            "@Entry_Date", CStr(Now()), "@H_ID", If(Helper_ID() = "", "0", Helper_ID()), "@C_ID", Client, "@Modified_By", Frm_Login.T_USER.Text.ToUpper,
            "@SMS_Body", T_Reminder_Text.Text, "@Reminder_Date", DTP_Reminder_Date.Value.ToString("dd MMM yyyy"), "@Num_Month", Months)
        T_Reminder_Text.Clear()
        LocalizedMsgBox("Reminder successfully saved")
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub

    Sub Rollback(ex As Exception)
        Try
            If transaction IsNot Nothing Then transaction.Rollback()
        Catch
        End Try
        End_Transaction()
        LocalizedMsgBox("Operation Failed. " & ex.Message)
    End Sub

    Sub End_Transaction()
        transaction = Nothing
        If con.State = ConnectionState.Open Then con.Close()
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
