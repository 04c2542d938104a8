' Records a gift voucher that one client buys for another and adds it as a line to the current
' order. On load the form fills the warehouse list and applies the access rules. The two lookup
' buttons open Frm_LookUp with a receiver tag, while C_ID_From, C_ID_To, Entry_Date, O_ID and
' Counter are assigned from outside this form. The cash button checks the inputs, then writes the
' voucher, a client statement row and an Order_Buffer line in one transaction. The fields con,
' cmd, adp and trn are shared, so Save_Voucher depends on the caller having opened con and begun
' trn first.
Imports System.Configuration
Imports System.Data.SqlClient

Public Class Frm_Operations_Gift_Voucher_New
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim trn As SqlTransaction
    ''' <summary>
    ''' None of these public values is assigned in this form, yet each is written into the inserts,
    ''' so callers must set them before B_CASH is clicked.
    ''' </summary>
    Public Entry_Date As String
    Public O_ID As String
    Public Counter As String
    Public C_ID_From As String
    Public C_ID_To As String
    ''' <summary>
    ''' Filled by Save_Voucher from the giving client's Account_Balance.
    ''' </summary>
    Public Balance_Before As String
    Public Balance_After As String


    Private Sub Frm_Operations_Gift_Voucher_New_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' Takes the first appSettings entry by position, so the order of entries in the config
        ' file decides which value becomes the connection string.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        CB_Warehouse.Text = ConfigurationManager.AppSettings.Get("Default Warehouse").ToString
        If ConfigurationManager.AppSettings.Get("Inventory Warehouses") = "True" Then
            CB_Warehouse.Visible = True
            L_Warehouse.Visible = True
        Else
            CB_Warehouse.Visible = False
            L_Warehouse.Visible = False
        End If
        ' Only access rights 1, 2 and 4 may change the warehouse; every other user is held to the
        ' configured default.
        If Frm_Login.T_Access_Right.Text <> "1" And Frm_Login.T_Access_Right.Text <> "2" And Frm_Login.T_Access_Right.Text <> "4" Then
            CB_Warehouse.Enabled = False
        Else
            CB_Warehouse.Enabled = True
        End If

        CB_Warehouse.Items.Clear()
        sql = " select Warehouse FROM Setup_warehouses  Order by Warehouse asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        Dim i As Int16
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        Try
            For i = 0 To dt.Rows.Count - 1
                CB_Warehouse.Items.Add(dt.Rows(i).ItemArray(0).ToString)
            Next
        Catch

        End Try
    End Sub

    Private Sub B_Load_Client_From_Click(sender As Object, e As EventArgs) Handles BP_Load_Client_From.Click
        ' The receiver text tells this request apart from the To button's "Gift Voucher To"
        ' request.
        Frm_LookUp.T_Receiver.Text = "Gift Voucher From"
        Frm_LookUp.Show()
    End Sub

    Private Sub B_CASH_Click(sender As Object, e As EventArgs) Handles B_CASH.Click
        If T_AMOUNT.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Amount Is Mandatory")
            Exit Sub
        End If
        ' In VB, Nothing = "" is True, so a field that was never assigned fails this check just as
        ' an empty one does.
        If C_ID_From = "" Then
            Cls_Other_Functions.LocalizedMsgBox("From Client is Mandatory")
            Exit Sub
        End If
        If C_ID_To = "" Then
            Cls_Other_Functions.LocalizedMsgBox("To Client is Mandatory")
            Exit Sub
        End If
        If T_REF.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Voucher Ref# is Mandatory")
            Exit Sub
        End If
        ' The voucher and statement rows are written first, in one transaction with the order-line
        ' insert below, so an exception in any of them leaves none stored.
        Try
        con.Open()
        trn = con.BeginTransaction()
        Save_Voucher()
        Dim Amount As String
        Dim The_Reference As String
        Amount = T_AMOUNT.Text
        The_Reference = "Gift Voucher - Ref#" + T_REF.Text
        ' Each voucher becomes one fixed order line with item '999999', quantity 1 and cost 0. For
        ' example, amount 50 with ref 123 gives description "Gift Voucher - Ref#123" and 50 in
        ' Price, Total_Price and Final_Price.
        sql = " Insert into Order_Buffer (Warehouse,O_ID,O_Date,Item_ID,description,Price,cost_price,qty,Total_Price,Item_Discount,Final_Price,Category,Counter,TYPE,Room_ID,Therapist_ID)  values (@Warehouse,@O_ID,@O_Date,'999999',@Description,@Price,'0','1',@Total_Price,'0',@Final_Price,'GIFT VOUCHER',@Counter,'GIFT VOUCHER','0','0')"
        cmd = New SqlCommand(sql, con)
        AddParam("@Warehouse", CB_Warehouse.Text)
        AddParam("@O_ID", O_ID)
        AddParam("@O_Date", Entry_Date)
        AddParam("@Description", The_Reference)
        AddParam("@Price", Amount)
        AddParam("@Total_Price", Amount)
        AddParam("@Final_Price", Amount)
        AddParam("@Counter", Counter)
        cmd.Transaction = trn
        cmd.ExecuteNonQuery()
        trn.Commit()
        Catch
            ' trn is still Nothing if Open or BeginTransaction threw, and in that case the
            ' exception is only rethrown.
            If trn IsNot Nothing Then trn.Rollback()
            Throw
        Finally
            ' Clearing trn keeps the next click from finding a committed transaction in the shared
            ' field.
            trn = Nothing
            con.Close()
        End Try
        ' Order_Buffer_Flag is reset before the open operations form reloads its buffer, so the
        ' new voucher line appears there.
        If Application.OpenForms().OfType(Of Frm_Operations_New).Any() Then
        Frm_Operations_New.Order_Buffer_Flag = 0
        Frm_Operations_New.Load_Order_Buffer()
        End If
        Cls_Other_Functions.LocalizedMsgBox("Gift Voucher Save successfully")
        Me.Close()

    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub

    Private Sub AddParam(Name As String, Value As String)
        ' AddWithValue attaches to whatever command is currently in cmd, so cmd must be created
        ' first. A Nothing value is sent as an empty string.
        cmd.Parameters.AddWithValue(Name, If(Value, ""))
    End Sub

    ''' <summary>
    ''' Every command here is given trn, because a connection with a pending transaction rejects
    ''' commands that are not enlisted in it. An exception from any step propagates to the caller's
    ''' rollback.
    ''' </summary>
    Public Sub Save_Voucher()

        sql = " Insert Into Vouchers ( Warehouse,Entry_date,Purchase_Date,Expiry_Date,C_ID_From,C_ID_To,Reference,Amount,Remarks,Consumed,Delete_Flag) values (@Warehouse,@Entry_Date,@Purchase_Date,@Expiry_Date,@C_ID_From,@C_ID_To,@Reference,@Amount,@Remarks,'0','0' )"
        cmd = New SqlCommand(sql, con)
        AddParam("@Warehouse", CB_Warehouse.Text)
        AddParam("@Entry_Date", Entry_Date)
        AddParam("@Purchase_Date", DTP_Purchase_Date.Text)
        AddParam("@Expiry_Date", DTP_Expiry_Date.Text)
        AddParam("@C_ID_From", C_ID_From)
        AddParam("@C_ID_To", C_ID_To)
        AddParam("@Reference", T_REF.Text)
        AddParam("@Amount", T_AMOUNT.Text)
        AddParam("@Remarks", T_Remarks.Text)
        cmd.Transaction = trn
        cmd.ExecuteNonQuery()

        ' The new Id is found by Entry_Date and the first row returned is used. If no row is
        ' returned, Rows(0) throws and the whole save rolls back.
        sql = "Select Id from Vouchers where Entry_Date=@Entry_Date"
        cmd = New SqlCommand(sql, con)
        AddParam("@Entry_Date", Entry_Date)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        cmd.Transaction = trn
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        Dim R_ID As String = dt.Rows(0).ItemArray(0).ToString

        ' If the giving client's ID matches no row, Rows(0) throws and the voucher insert above is
        ' rolled back with it.
        sql = "Select Account_Balance from clients where ID=@ID"
        cmd = New SqlCommand(sql, con)
        AddParam("@ID", C_ID_From)
        adp = New SqlDataAdapter(cmd)
        Dim dt2 As New DataTable
        cmd.Transaction = trn
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt2)
        Balance_Before = dt2.Rows(0).ItemArray(0).ToString
        ' The statement row records the amount as a debit but leaves the balance unchanged. For
        ' example, with a balance of 200 and an amount of 50, the row holds Debit 50, balance
        ' before 200 and balance after 200.
        Balance_After = Balance_Before

        ' R_ID links this statement row to the voucher just inserted, with a fixed credit of 0,
        ' reference 'GIFT VOUCHER' and priority 2.
        sql = " Insert Into Client_Statement ( Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,C_ID,R_ID,Priority) values (@Warehouse,@Entry_Date,@Debit,'0',@Balance_Before,@Balance_After,'GIFT VOUCHER',@C_ID,@R_ID,'2')"
        cmd = New SqlCommand(sql, con)
        AddParam("@Warehouse", CB_Warehouse.Text)
        AddParam("@Entry_Date", Entry_Date)
        AddParam("@Debit", T_AMOUNT.Text)
        AddParam("@Balance_Before", Balance_Before)
        AddParam("@Balance_After", Balance_After)
        AddParam("@C_ID", C_ID_From)
        AddParam("@R_ID", R_ID)
        cmd.Transaction = trn
        cmd.ExecuteNonQuery()

    End Sub
    ''' <summary>
    ''' Opens and closes con itself without a transaction, so it cannot run while the save path
    ''' holds con open. It copies the giving client's name, balance, mobile and address into the
    ''' payment form and opens it in "NEW" mode.
    ''' </summary>
    Public Sub Cash_Transaction()
        sql = " select Name ,Account_balance,mobile,address from Clients where ID =@ID"
        cmd = New SqlCommand(sql, con)
        AddParam("@ID", C_ID_From)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        Frm_Accounts_Client_Payment.T_C_ID.Text = C_ID_From
        Frm_Accounts_Client_Payment.T_Client_NAME.Text = dt.Rows(0).ItemArray(0).ToString
        Frm_Accounts_Client_Payment.T_Account.Text = dt.Rows(0).ItemArray(1).ToString()
        Frm_Accounts_Client_Payment.T_Account_Before.Text = dt.Rows(0).ItemArray(1).ToString()
        Frm_Accounts_Client_Payment.T_Mobile.Text = dt.Rows(0).ItemArray(2).ToString()
        Frm_Accounts_Client_Payment.T_Address.Text = dt.Rows(0).ItemArray(3).ToString()
        Frm_Accounts_Client_Payment.RECEIVER = "NEW"
        Frm_Accounts_Client_Payment.Show()

    End Sub

    ''' <summary>
    ''' Mirrors the From button, and the receiver text marks the result for the receiving client.
    ''' </summary>
    Private Sub B_Load_Client_To_Click(sender As Object, e As EventArgs) Handles BP_Load_Client_To.Click
        Frm_LookUp.T_Receiver.Text = "Gift Voucher To"
        Frm_LookUp.Show()
    End Sub
End Class
