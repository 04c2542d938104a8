' Windows Forms screen that shows the four current fund balances (Safe and Cashier, cash and
' cheques). It records transfers between Safe and Cashier, adjustments to the Safe, and moves of
' cash or cheques into a bank account from Setup_Accounts. The funds table grows by one row per
' change: Load_Summary shows the newest row, and every operation inserts a fresh row with all four
' balances plus Fund_Statement lines for each side. The summary textboxes are the working state,
' so Load_Summary runs before a work page opens. The connection, command, adapter and the DG_Temp
' scratch grid are shared by every query.
Imports System.Data.SqlClient
Public Class Frm_Setup_Funds

    ''' <summary>
    ''' Shared by every query in the form; each handler assigns sql, cmd and adp afresh before use,
    ''' so nothing carries over from one handler to the next.
    ''' </summary>
    Dim sql As String
    ''' <summary>
    ''' Created once in the load handler from the Connectionstring app setting, then opened and
    ''' closed around each command, so it is closed between handlers.
    ''' </summary>
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Set to "Cheque" or "Cash" when the account-transfer page is opened by the BP_B1 or BP_B2
    ''' handler; Button10_Click picks its branch from it, and with any other value it writes no
    ''' table.
    ''' </summary>
    Dim Source As String
    ''' <summary>
    ''' ID of the bank account picked in CB_Account, or empty when none is picked or the lookup
    ''' failed; Load_Summary clears it, and Button10_Click refuses to run while it is empty.
    ''' </summary>
    Dim A_ID As String
    ''' <summary>
    ''' Balance of the picked account as text; Button10_Click copies it to A_Balance_Before and then
    ''' replaces it with the balance after the deposit.
    ''' </summary>
    Dim A_Balance As String
    Dim A_Balance_Before As String
    ''' <summary>
    ''' Safe or Cashier balance before an account transfer, written as balance_before in that
    ''' transfer's Fund_Statement row.
    ''' </summary>
    Dim Balance_Before As String
    ''' <summary>
    ''' These snapshots are taken from the summary boxes before a transfer or adjustment changes
    ''' them, and are used as balance_before in the statement rows.
    ''' </summary>
    Dim Safe_Cheques As String
    Dim Cashier_Cheques As String
    Dim Safe_USD As String
    Dim Safe_Gold As String
    Dim Cashier_Usd As String
    ''' <summary>
    ''' Holds Now() converted to text, so the funds row and the statement rows of one operation all
    ''' carry the same timestamp string.
    ''' </summary>
    Dim Transfer_Date As String
    Dim WH_ID As String
    Dim WH_Account_USD_Before As String
    Dim WH_Account_USD_After As String
    Dim WH_Account_Cheques_Before As String
    Dim WH_Account_Cheques_After As String



    ''' <summary>
    ''' The summary page is added before it is selected, because SelectTab throws if the page is not
    ''' in the tab control. Each switch also shows the page: Mono leaves a page that was added back
    ''' hidden when the selected index does not change.
    ''' </summary>
    Private Sub B_Back_Click(sender As Object, e As EventArgs) Handles BP_Back.Click
        TC_Funds.Controls.Add(TP_Summary)
        TC_Funds.Controls.Remove(TP_Transfers)
        TC_Funds.SelectTab(TP_Summary) : TP_Summary.Show()
    End Sub

    Private Sub Frm_Setup_Funds_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        ' The connection must exist before Load_Summary runs a few steps below, since that method
        ' queries at once.
        con = New SqlConnection
        con.ConnectionString = Configuration.ConfigurationManager.AppSettings.Get("Connectionstring")
        ' Access right 5 loses the buttons that open the cheque-to-account, cash-to-account and
        ' adjustment pages; the Safe/Cashier transfer button stays enabled.
        If Frm_Login.T_Access_Right.Text = "5" Then
            BP_B1.Enabled = False
            BP_B2.Enabled = False
            BP_B3.Enabled = False
        End If
        ' Fills the account list and the balance boxes before any page is shown.
        Load_Summary()
        ' The work pages start detached so only the summary tab is visible; the navigation
        ' handlers add each one back when needed.
        TC_Funds.Controls.Remove(TP_Cheques_Bank)
        TC_Funds.Controls.Remove(TP_Transfers)
        TC_Funds.Controls.Remove(TP_Adjustment)
        TC_Funds.SelectTab(TP_Summary)
    End Sub
    ''' <summary>
    ''' Reloads the account list and the four balance boxes from the database. It also resets A_ID,
    ''' so an account picked earlier must be picked again; every handler that opens a work page or
    ''' finishes an operation calls it.
    ''' </summary>
    Sub Load_Summary()
        A_ID = ""
        CB_Account.Items.Clear()
        ' Only accounts not flagged as deleted, in ID order; the result is bound to DG_Temp, which
        ' is read as a scratch grid.
        sql = " select Account FROM Setup_Accounts where delete_flag='0' order by id asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt
        ' The loop adds grid rows from 0 and stops once i reaches Rows.Count - 1: with 3 grid rows
        ' it adds rows 0 and 1. With one row it adds row 0, then reading row 1 throws; with no
        ' rows the first read throws. In both cases the empty Catch ends the fill and keeps what
        ' was added.
        Try
            Dim i As Int16 = 0
            Do
                CB_Account.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                i += 1
            Loop Until i = DG_Temp.Rows.Count - 1
        Catch
        End Try
        ' The newest funds row holds the current state, so only row 0 of this result is read. With
        ' no funds rows the reads below throw, and nothing in this method catches that.
        sql = "Select top (5) Safe_Cash, Cashier_Cash,Safe_Cheques,Cashier_Cheques from funds order by id desc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt2 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt2)
        con.Close()
        ' Rebinding DG_Temp drops the account rows; the combo box already holds its own copies of
        ' the names.
        DG_Temp.DataSource = dt2

        ' Column indexes follow the select list: Safe_Cash, Cashier_Cash, Safe_Cheques,
        ' Cashier_Cheques.
        T_Safe_Cash_Balance.Text = DG_Temp.Item(0, 0).Value.ToString
        T_Cashier_Balance_USD.Text = DG_Temp.Item(1, 0).Value.ToString
        T_Safe_Cheque_Balance.Text = DG_Temp.Item(2, 0).Value.ToString
        T_Cashier_Cheque_Balance.Text = DG_Temp.Item(3, 0).Value.ToString

    End Sub


    ''' <summary>
    ''' Every key is swallowed so typing cannot change the displayed balance, which the operations
    ''' below read as their starting value and write back to the funds table.
    ''' </summary>
    Private Sub T_Safe_Usd_Balance_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Safe_Cash_Balance.KeyPress
        e.Handled = True
    End Sub

    Private Sub T_Safe_Gold_Balance_KeyPress(sender As Object, e As KeyPressEventArgs)
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Reloads balances so the transfer page starts from the newest funds row; B_Transfer_Click
    ''' itself computes from the boxes without reloading.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles BP_Button2.Click
        Load_Summary()
        TC_Funds.Controls.Add(TP_Transfers)
        TC_Funds.Controls.Remove(TP_Summary)
        TC_Funds.SelectTab(TP_Transfers) : TP_Transfers.Show()
    End Sub

    ''' <summary>
    ''' Reloads balances before showing the adjustment page; Button9_Click reloads once more before
    ''' it computes.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles BP_B3.Click
        Load_Summary()
        TC_Funds.Controls.Add(TP_Adjustment)
        TC_Funds.Controls.Remove(TP_Summary)
        TC_Funds.SelectTab(TP_Adjustment) : TP_Adjustment.Show()
    End Sub

    ''' <summary>
    ''' Returns from the adjustment page the same way B_Back_Click returns from the transfer page.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles BP_.Click
        TC_Funds.Controls.Add(TP_Summary)
        TC_Funds.Controls.Remove(TP_Adjustment)
        TC_Funds.SelectTab(TP_Summary) : TP_Summary.Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub T_Cashier_Balance_USD_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Cashier_Balance_USD.KeyPress
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Allows digits, backspace (code 8) and a single period (code 46): with "12.5" in the box
    ''' another "." is rejected, while "125" accepts it. Empty text is caught by the submit handler
    ''' before the value is used in arithmetic.
    ''' </summary>
    Private Sub T_Adjustment_Amount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Adjustment_Amount.KeyPress
        If (Char.IsNumber(e.KeyChar)) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
            If e.KeyChar = "." Then
                If T_Adjustment_Amount.Text.IndexOf(".") > -1 Then
                    'just one dot
                    e.Handled = True
                End If
            End If
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub T_Notes_Adjustment_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Notes_Adjustment.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' Same single-period numeric filter as the adjustment amount, here for the Safe/Cashier
    ''' transfer amount.
    ''' </summary>
    Private Sub T_Transfer_Amount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Transfer_Amount.KeyPress
        If (Char.IsNumber(e.KeyChar)) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
            If e.KeyChar = "." Then
                If T_Transfer_Amount.Text.IndexOf(".") > -1 Then
                    'just one dot
                    e.Handled = True
                End If
            End If
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same apostrophe filter as the adjustment note.
    ''' </summary>
    Private Sub T_Notes_Transfer_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Notes_Transfer.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub


    Private Sub B_Submit_Adjustment_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub T_Safe_Gold_Balance_21K_KeyPress(sender As Object, e As KeyPressEventArgs)
        e.Handled = True
    End Sub

    Private Sub T_Safe_Gold_Balance_14K_KeyPress(sender As Object, e As KeyPressEventArgs)
        e.Handled = True
    End Sub

    Private Sub CB_Stock_Type_KeyPress(sender As Object, e As KeyPressEventArgs)
        e.Handled = True
    End Sub

    Private Sub T_Safe_Gold_Balance_24K_KeyPress(sender As Object, e As KeyPressEventArgs)
        e.Handled = True
    End Sub

    Private Sub TP_Transfers_Click(sender As Object, e As EventArgs) Handles TP_Transfers.Click

    End Sub

    Private Sub RB_Stock_Cashier_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Safe_Cashier_CASH.CheckedChanged


    End Sub

    ''' <summary>
    ''' Opens the account-transfer page for cheques: its balance boxes get the cheque balances just
    ''' reloaded, and Source = "Cheque" sends Button10_Click down its cheque branch.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles BP_B1.Click
        Load_Summary()
        TC_Funds.Controls.Add(TP_Cheques_Bank)
        T_CA_Safe_Balance.Text = T_Safe_Cheque_Balance.Text
        T_CA_Cashier_Balance.Text = T_Cashier_Cheque_Balance.Text
        ' Title and radio labels are rewritten on each opening because one page serves both the
        ' cheque and the cash variant.
        TP_Cheques_Bank.Text = "Cheques to Account"
        Source = "Cheque"
        RB_CA_Safe.Text = "Safe Cheque Balance"
        RB_CA_Cashier.Text = "Cashier Cheque Balance"
        TC_Funds.Controls.Remove(TP_Summary)
        TC_Funds.SelectTab(TP_Cheques_Bank) : TP_Cheques_Bank.Show()
    End Sub

    ''' <summary>
    ''' Only backspace gets through, so the account changes only by picking a list item, which runs
    ''' the lookup below.
    ''' </summary>
    Private Sub CB_Account_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Account.KeyPress

        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Looks up the picked account by name among non-deleted accounts; if several share the name,
    ''' row 0 is used. With no match, reading row 0 throws and the Catch clears A_ID, which
    ''' Button10_Click reports as a missing bank selection. A_Balance keeps its old value in that
    ''' case.
    ''' </summary>
    Private Sub CB_Account_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Account.SelectedIndexChanged
        Try
            sql = " Select ID,Balance from Setup_accounts where account =@Account and delete_flag ='0'  "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Account", CB_Account.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG_Temp.DataSource = dt
            A_ID = DG_Temp.Item(0, 0).Value.ToString
            A_Balance = DG_Temp.Item(1, 0).Value.ToString
        Catch
            A_ID = ""
        End Try
    End Sub

    ''' <summary>
    ''' Same single-period numeric filter, for the account-transfer amount.
    ''' </summary>
    Private Sub T_CA_Transfer_Amount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_CA_Transfer_Amount.KeyPress
        If (Char.IsNumber(e.KeyChar)) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
            If e.KeyChar = "." Then
                If T_CA_Transfer_Amount.Text.IndexOf(".") > -1 Then
                    'just one dot
                    e.Handled = True
                End If
            End If
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same apostrophe filter, for the note stored in Bank_History and Fund_Statement.
    ''' </summary>
    Private Sub T_CA_Transfer_Notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_CA_Transfer_Notes.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Back from the account-transfer page, shared by the cheque and cash variants.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles BP_Button7.Click
        TC_Funds.Controls.Add(TP_Summary)
        TC_Funds.Controls.Remove(TP_Cheques_Bank)
        TC_Funds.SelectTab(TP_Summary) : TP_Summary.Show()
    End Sub

    Private Sub Label16_Click(sender As Object, e As EventArgs) Handles Label16.Click

    End Sub

    ''' <summary>
    ''' Cash variant of the account-transfer page: the same controls now show the cash balances, and
    ''' Source = "Cash" selects the cash branch of Button10_Click.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles BP_B2.Click
        Load_Summary()
        TC_Funds.Controls.Add(TP_Cheques_Bank)
        T_CA_Safe_Balance.Text = T_Safe_Cash_Balance.Text
        T_CA_Cashier_Balance.Text = T_Cashier_Balance_USD.Text
        TP_Cheques_Bank.Text = "Cash to Account"
        Source = "Cash"
        RB_CA_Safe.Text = "Safe Cash Balance"
        RB_CA_Cashier.Text = "Cashier Cash Balance"
        TC_Funds.Controls.Remove(TP_Summary)
        TC_Funds.SelectTab(TP_Cheques_Bank) : TP_Cheques_Bank.Show()
    End Sub

    Private Sub T_Safe_Gold_Balance_22K_KeyPress(sender As Object, e As KeyPressEventArgs)
        e.Handled = True
    End Sub

    Private Sub T_Safe_Gold_Balance_995_KeyPress(sender As Object, e As KeyPressEventArgs)
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Moves an amount between the Safe and Cashier balances of one kind, cash or cheques. After
    ''' confirmation and validation it updates the two affected boxes and inserts a funds row with
    ''' all four balances. It then writes two Fund_Statement rows: the giving side as a credit with
    ''' Priority 1, the receiving side as a debit with Priority 2.
    ''' </summary>
    Private Sub B_Transfer_Click(sender As Object, e As EventArgs) Handles B_Transfer.Click
        Dim msgBToDelete = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to proceed with the transfer ?",
        MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Confirm Transfer !")
        If msgBToDelete = MsgBoxResult.Yes Then
            ' Validation runs only after the confirmation, so an incomplete form still asks first.
            If (RB_Cashier_Safe_Cash.Checked = False And RB_Safe_Cashier_CASH.Checked = False And RB_Cashier_Safe_Cheque.Checked = False And RB_Safe_Cashier_Cheque.Checked = False) Then
                Cls_Other_Functions.LocalizedMsgBox("Transfer Option is mandatory")
            ElseIf T_Transfer_Amount.Text = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Transfer Amount is mandatory")
            Else
                ' Starting balances come from the boxes as loaded when the page opened; they
                ' become balance_before in the statement rows.
                Safe_USD = T_Safe_Cash_Balance.Text
                Cashier_Usd = T_Cashier_Balance_USD.Text
                Safe_Cheques = T_Safe_Cheque_Balance.Text
                Cashier_Cheques = T_Cashier_Cheque_Balance.Text
                Transfer_Date = Now()
                ' Additions use CDbl because + on two strings concatenates, while - on strings
                ' makes VB convert both to Double. Example, cashier to safe cash with cashier 300,
                ' safe 1000, amount 100: cashier becomes 200 and safe 1100.
                If RB_Cashier_Safe_Cash.Checked Then
                    T_Cashier_Balance_USD.Text = T_Cashier_Balance_USD.Text - T_Transfer_Amount.Text
                    T_Safe_Cash_Balance.Text = CDbl(T_Safe_Cash_Balance.Text) + CDbl(T_Transfer_Amount.Text)
                ElseIf RB_Safe_Cashier_CASH.Checked Then
                    T_Cashier_Balance_USD.Text = CDbl(T_Cashier_Balance_USD.Text) + CDbl(T_Transfer_Amount.Text)
                    T_Safe_Cash_Balance.Text = T_Safe_Cash_Balance.Text - T_Transfer_Amount.Text
                ElseIf RB_Cashier_Safe_Cheque.Checked Then
                    T_Cashier_Cheque_Balance.Text = T_Cashier_Cheque_Balance.Text - T_Transfer_Amount.Text
                    T_Safe_Cheque_Balance.Text = CDbl(T_Safe_Cheque_Balance.Text) + CDbl(T_Transfer_Amount.Text)
                ElseIf RB_Safe_Cashier_Cheque.Checked Then
                    T_Cashier_Cheque_Balance.Text = CDbl(T_Cashier_Cheque_Balance.Text) + CDbl(T_Transfer_Amount.Text)
                    T_Safe_Cheque_Balance.Text = T_Safe_Cheque_Balance.Text - T_Transfer_Amount.Text
                End If
                ' The new funds row repeats the two untouched balances unchanged, because
                ' Load_Summary takes the newest row as the whole current state.
                sql = "Insert into funds(Safe_Cash,Cashier_Cash,Safe_Cheques,Cashier_Cheques,Last_modified,Modified_By) values " &
                "(@Safe_Cash,@Cashier_Cash,@Safe_Cheques,@Cashier_Cheques,@Last_modified,@Modified_By)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Safe_Cash", T_Safe_Cash_Balance.Text)
                cmd.Parameters.AddWithValue("@Cashier_Cash", T_Cashier_Balance_USD.Text)
                cmd.Parameters.AddWithValue("@Safe_Cheques", T_Safe_Cheque_Balance.Text)
                cmd.Parameters.AddWithValue("@Cashier_Cheques", T_Cashier_Cheque_Balance.Text)
                cmd.Parameters.AddWithValue("@Last_modified", Transfer_Date)
                ' The user name from the login form is stored upper-cased.
                cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
                Try
                    con.Open()
                    cmd.ExecuteNonQuery()
                Finally
                    con.Close()
                End Try

                ' In the example the Cashier row gets credit 100, before 300, after 200, Priority
                ' 1; the Safe row gets debit 100, before 1000, after 1100, Priority 2.
                If RB_Cashier_Safe_Cash.Checked Then
                    sql = " Insert Into Fund_Statement (Name, Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values ('SYSTEM',@Entry_date,'0',@Amount,@Balance_Before,@Balance_After,'Cashier','Transfer Cashier to Safe',N'CASH',@Notes,'1')"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Entry_date", Transfer_Date)
                    cmd.Parameters.AddWithValue("@Amount", T_Transfer_Amount.Text)
                    cmd.Parameters.AddWithValue("@Balance_Before", Cashier_Usd)
                    cmd.Parameters.AddWithValue("@Balance_After", T_Cashier_Balance_USD.Text)
                    cmd.Parameters.AddWithValue("@Notes", T_Notes_Transfer.Text)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                    sql = " Insert Into Fund_Statement (Name, Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values ('SYSTEM',@Entry_date,@Amount,'0',@Balance_Before,@Balance_After,'Safe','Transfer Cashier to Safe',N'CASH',@Notes,'2')"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Entry_date", Transfer_Date)
                    cmd.Parameters.AddWithValue("@Amount", T_Transfer_Amount.Text)
                    cmd.Parameters.AddWithValue("@Balance_Before", Safe_USD)
                    cmd.Parameters.AddWithValue("@Balance_After", T_Safe_Cash_Balance.Text)
                    cmd.Parameters.AddWithValue("@Notes", T_Notes_Transfer.Text)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                ElseIf RB_Safe_Cashier_CASH.Checked Then
                    sql = " Insert Into Fund_Statement ( Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values ('SYSTEM',@Entry_date,'0',@Amount,@Balance_Before,@Balance_After,'Safe','Transfer Safe to Cashier',N'CASH',@Notes,'1')"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Entry_date", Transfer_Date)
                    cmd.Parameters.AddWithValue("@Amount", T_Transfer_Amount.Text)
                    cmd.Parameters.AddWithValue("@Balance_Before", Safe_USD)
                    cmd.Parameters.AddWithValue("@Balance_After", T_Safe_Cash_Balance.Text)
                    cmd.Parameters.AddWithValue("@Notes", T_Notes_Transfer.Text)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                    sql = " Insert Into Fund_Statement ( Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values ('SYSTEM',@Entry_date,@Amount,'0',@Balance_Before,@Balance_After,'Cashier','Transfer Safe to Cashier',N'CASH',@Notes,'2')"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Entry_date", Transfer_Date)
                    cmd.Parameters.AddWithValue("@Amount", T_Transfer_Amount.Text)
                    cmd.Parameters.AddWithValue("@Balance_Before", Cashier_Usd)
                    cmd.Parameters.AddWithValue("@Balance_After", T_Cashier_Balance_USD.Text)
                    cmd.Parameters.AddWithValue("@Notes", T_Notes_Transfer.Text)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                ElseIf RB_Cashier_Safe_Cheque.Checked Then
                    sql = " Insert Into Fund_Statement ( Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values ('SYSTEM',@Entry_date,'0',@Amount,@Balance_Before,@Balance_After,'Cashier','Transfer Cashier to Safe',N'CHEQUES',@Notes,'1')"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Entry_date", Transfer_Date)
                    cmd.Parameters.AddWithValue("@Amount", T_Transfer_Amount.Text)
                    cmd.Parameters.AddWithValue("@Balance_Before", Cashier_Cheques)
                    cmd.Parameters.AddWithValue("@Balance_After", T_Cashier_Cheque_Balance.Text)
                    cmd.Parameters.AddWithValue("@Notes", T_Notes_Transfer.Text)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                    sql = " Insert Into Fund_Statement ( Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values ('SYSTEM',@Entry_date,@Amount,'0',@Balance_Before,@Balance_After,'Safe','Transfer Cashier to Safe',N'CHEQUES',@Notes,'2')"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Entry_date", Transfer_Date)
                    cmd.Parameters.AddWithValue("@Amount", T_Transfer_Amount.Text)
                    cmd.Parameters.AddWithValue("@Balance_Before", Safe_Cheques)
                    cmd.Parameters.AddWithValue("@Balance_After", T_Safe_Cheque_Balance.Text)
                    cmd.Parameters.AddWithValue("@Notes", T_Notes_Transfer.Text)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                ElseIf RB_Safe_Cashier_Cheque.Checked Then
                    sql = " Insert Into Fund_Statement (Name, Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values ('SYSTEM',@Entry_date,'0',@Amount,@Balance_Before,@Balance_After,'Safe','Transfer Safe to Cashier',N'CHEQUES',@Notes,'1')"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Entry_date", Transfer_Date)
                    cmd.Parameters.AddWithValue("@Amount", T_Transfer_Amount.Text)
                    cmd.Parameters.AddWithValue("@Balance_Before", Safe_Cheques)
                    cmd.Parameters.AddWithValue("@Balance_After", T_Safe_Cheque_Balance.Text)
                    cmd.Parameters.AddWithValue("@Notes", T_Notes_Transfer.Text)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                    sql = " Insert Into Fund_Statement (Name, Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values ('SYSTEM',@Entry_date,@Amount,'0',@Balance_Before,@Balance_After,'Cashier','Transfer Safe to Cashier',N'CHEQUES',@Notes,'2')"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Entry_date", Transfer_Date)
                    cmd.Parameters.AddWithValue("@Amount", T_Transfer_Amount.Text)
                    cmd.Parameters.AddWithValue("@Balance_Before", Cashier_Cheques)
                    cmd.Parameters.AddWithValue("@Balance_After", T_Cashier_Cheque_Balance.Text)
                    cmd.Parameters.AddWithValue("@Notes", T_Notes_Transfer.Text)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                End If


                ' Clearing the radio buttons forces a fresh choice next time, and Load_Summary
                ' rereads the row just inserted.
                Cls_Other_Functions.LocalizedMsgBox("Amount Successfully transferred")
                T_Transfer_Amount.Clear()
                T_Notes_Transfer.Clear()
                RB_Cashier_Safe_Cash.Checked = False
                RB_Safe_Cashier_CASH.Checked = False
                RB_Cashier_Safe_Cheque.Checked = False
                RB_Safe_Cashier_Cheque.Checked = False
                Load_Summary()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adjusts only the Safe balances and requires a note: CR lowers and DR raises the Safe cash or
    ''' cheque balance. The Cashier balances go into the new funds row unchanged, and one
    ''' Fund_Statement row with Priority 1 records the change.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Dim msgBToDelete = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to proceed with the Adjustment ?",
        MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Confirm Adjustment !")
        If msgBToDelete = MsgBoxResult.Yes Then
            If (RB_CR_CASH.Checked = False And RB_DR_CASH.Checked = False And RB_CR_Cheque.Checked = False And RB_DR_Cheque.Checked = False) Then
                Cls_Other_Functions.LocalizedMsgBox("Adjustment Option is mandatory")
            ElseIf T_Adjustment_Amount.Text = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Adjustment Amount is mandatory")
            ElseIf T_Notes_Adjustment.Text = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Adjustment Note is mandatory")
            Else
                ' Reloaded here so the adjustment starts from the newest funds row rather than
                ' from values left in the boxes by an earlier operation.
                Load_Summary()
                Safe_USD = T_Safe_Cash_Balance.Text
                Safe_Cheques = T_Safe_Cheque_Balance.Text
                Transfer_Date = Now()
                ' Example with Safe cash 500 and amount 50: CR gives 450 and a credit row of 50;
                ' DR gives 550 and a debit row of 50.
                If RB_CR_CASH.Checked Then
                    T_Safe_Cash_Balance.Text = T_Safe_Cash_Balance.Text - T_Adjustment_Amount.Text
                ElseIf RB_DR_CASH.Checked Then
                    T_Safe_Cash_Balance.Text = CDbl(T_Safe_Cash_Balance.Text) + CDbl(T_Adjustment_Amount.Text)
                ElseIf RB_CR_Cheque.Checked Then
                    T_Safe_Cheque_Balance.Text = T_Safe_Cheque_Balance.Text - T_Adjustment_Amount.Text
                ElseIf RB_DR_Cheque.Checked Then
                    T_Safe_Cheque_Balance.Text = CDbl(T_Safe_Cheque_Balance.Text) + CDbl(T_Adjustment_Amount.Text)
                End If
                ' The cashier columns come straight from the boxes Load_Summary just filled.
                sql = "Insert into funds(Safe_Cash, Cashier_Cash,Safe_Cheques,Cashier_Cheques,Last_modified,Modified_By) values " &
        "(@Safe_Cash,@Cashier_Cash,@Safe_Cheques,@Cashier_Cheques,@Last_modified,@Modified_By)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Safe_Cash", T_Safe_Cash_Balance.Text)
                cmd.Parameters.AddWithValue("@Cashier_Cash", T_Cashier_Balance_USD.Text)
                cmd.Parameters.AddWithValue("@Safe_Cheques", T_Safe_Cheque_Balance.Text)
                cmd.Parameters.AddWithValue("@Cashier_Cheques", T_Cashier_Cheque_Balance.Text)
                cmd.Parameters.AddWithValue("@Last_modified", Transfer_Date)
                cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
                Try
                    con.Open()
                    cmd.ExecuteNonQuery()
                Finally
                    con.Close()
                End Try

                ' The statement side follows the direction: CR fills Credit, DR fills Debit, both
                ' with Source Safe.
                If RB_CR_CASH.Checked Then
                    sql = " Insert Into Fund_Statement ( Name, Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values ('SYSTEM',@Entry_date,'0',@Amount,@Balance_Before,@Balance_After,'Safe','Adjustment CR',N'CASH',@Notes,'1')"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Entry_date", Transfer_Date)
                    cmd.Parameters.AddWithValue("@Amount", T_Adjustment_Amount.Text)
                    cmd.Parameters.AddWithValue("@Balance_Before", Safe_USD)
                    cmd.Parameters.AddWithValue("@Balance_After", T_Safe_Cash_Balance.Text)
                    cmd.Parameters.AddWithValue("@Notes", T_Notes_Adjustment.Text)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                ElseIf RB_DR_CASH.Checked Then
                    sql = " Insert Into Fund_Statement ( Name, Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values ('SYSTEM',@Entry_date,@Amount,'0',@Balance_Before,@Balance_After,'Safe','Adjustment DR',N'CASH',@Notes,'1')"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Entry_date", Transfer_Date)
                    cmd.Parameters.AddWithValue("@Amount", T_Adjustment_Amount.Text)
                    cmd.Parameters.AddWithValue("@Balance_Before", Safe_USD)
                    cmd.Parameters.AddWithValue("@Balance_After", T_Safe_Cash_Balance.Text)
                    cmd.Parameters.AddWithValue("@Notes", T_Notes_Adjustment.Text)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                ElseIf RB_CR_Cheque.Checked Then
                    sql = " Insert Into Fund_Statement (Name,  Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values ('SYSTEM',@Entry_date,'0',@Amount,@Balance_Before,@Balance_After,'Safe','Adjustment CR',N'CHEQUES',@Notes,'1')"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Entry_date", Transfer_Date)
                    cmd.Parameters.AddWithValue("@Amount", T_Adjustment_Amount.Text)
                    cmd.Parameters.AddWithValue("@Balance_Before", Safe_Cheques)
                    cmd.Parameters.AddWithValue("@Balance_After", T_Safe_Cheque_Balance.Text)
                    cmd.Parameters.AddWithValue("@Notes", T_Notes_Adjustment.Text)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                ElseIf RB_DR_Cheque.Checked Then
                    sql = " Insert Into Fund_Statement (Name,  Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values ('SYSTEM',@Entry_date,@Amount,'0',@Balance_Before,@Balance_After,'Safe','Adjustment DR',N'CHEQUES',@Notes,'1')"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Entry_date", Transfer_Date)
                    cmd.Parameters.AddWithValue("@Amount", T_Adjustment_Amount.Text)
                    cmd.Parameters.AddWithValue("@Balance_Before", Safe_Cheques)
                    cmd.Parameters.AddWithValue("@Balance_After", T_Safe_Cheque_Balance.Text)
                    cmd.Parameters.AddWithValue("@Notes", T_Notes_Adjustment.Text)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                End If
                Cls_Other_Functions.LocalizedMsgBox("Amount Successfully Adjusted")
                T_Adjustment_Amount.Clear()
                T_Notes_Adjustment.Clear()
                RB_CR_CASH.Checked = False
                RB_DR_CASH.Checked = False
                RB_DR_Cheque.Checked = False
                RB_CR_Cheque.Checked = False
                Load_Summary()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Moves cash or cheques from the Safe or the Cashier into the account picked in CB_Account. It
    ''' raises the account balance in Setup_Accounts, logs a Bank_History debit, lowers the chosen
    ''' fund balance, stores a new funds row and adds one Fund_Statement credit with Priority 2.
    ''' Source, set when the page opened, decides whether cash or cheque balances change.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If (RB_CA_Cashier.Checked = False And RB_CA_Safe.Checked = False) Then
            Cls_Other_Functions.LocalizedMsgBox("Source Selection is mandatory")
        ElseIf A_ID = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Bank Selection is mandatory")
        ElseIf T_CA_Transfer_Amount.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Amount is mandatory")
        Else
            ' Example: account balance 1000 and amount 250 give A_Balance_Before 1000 and
            ' A_Balance 1250, kept as text.
            A_Balance_Before = A_Balance
            A_Balance = CDbl(A_Balance) + CDbl(T_CA_Transfer_Amount.Text)
            Transfer_Date = Now()
            If Source = "Cheque" Then
                sql = "Update Setup_Accounts set balence_placeholder= @Balance where id= @ID"
                sql = "Update Setup_Accounts set balance= @Balance where id= @ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Balance", A_Balance)
                cmd.Parameters.AddWithValue("@ID", A_ID)
                Try
                    con.Open()
                    cmd.ExecuteNonQuery()
                Finally
                    con.Close()
                End Try
                ' The account ID fills S_ID, R_ID and A_ID alike.
                sql = " Insert Into Bank_History ( Entry_date,Debit,Credit,balance_before,balance_after,Reference,S_ID,R_ID,A_ID,Notes) values (@Entry_date,@Amount,'0',@Balance_Before,@Balance_After,'Transfer Cheque',@ID,@ID,@ID,@Notes)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Entry_date", Transfer_Date)
                cmd.Parameters.AddWithValue("@Amount", T_CA_Transfer_Amount.Text)
                cmd.Parameters.AddWithValue("@Balance_Before", A_Balance_Before)
                cmd.Parameters.AddWithValue("@Balance_After", A_Balance)
                cmd.Parameters.AddWithValue("@ID", A_ID)
                cmd.Parameters.AddWithValue("@Notes", T_CA_Transfer_Notes.Text)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                ' Continuing the example with Safe cheques at 800: Balance_Before takes 800 and
                ' the Safe cheque balance becomes 550. The page's own display box is lowered as
                ' well, since Load_Summary later refreshes only the summary boxes.
                If RB_CA_Cashier.Checked Then
                    Balance_Before = T_Cashier_Cheque_Balance.Text
                    T_Cashier_Cheque_Balance.Text = T_Cashier_Cheque_Balance.Text - T_CA_Transfer_Amount.Text
                    T_CA_Cashier_Balance.Text = T_CA_Cashier_Balance.Text - T_CA_Transfer_Amount.Text
                ElseIf RB_CA_Safe.Checked Then
                    Balance_Before = T_Safe_Cheque_Balance.Text
                    T_Safe_Cheque_Balance.Text = T_Safe_Cheque_Balance.Text - T_CA_Transfer_Amount.Text
                    T_CA_Safe_Balance.Text = T_CA_Safe_Balance.Text - T_CA_Transfer_Amount.Text
                End If
                ' The funds row is written after the subtraction so it holds the lowered balance
                ' next to the three unchanged ones.
                sql = "Insert into funds(Safe_Cash, Cashier_Cash,Safe_Cheques,Cashier_Cheques,Last_modified,Modified_By) values " &
                  "(@Safe_Cash,@Cashier_Cash,@Safe_Cheques,@Cashier_Cheques,@Last_modified,@Modified_By)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Safe_Cash", T_Safe_Cash_Balance.Text)
                cmd.Parameters.AddWithValue("@Cashier_Cash", T_Cashier_Balance_USD.Text)
                cmd.Parameters.AddWithValue("@Safe_Cheques", T_Safe_Cheque_Balance.Text)
                cmd.Parameters.AddWithValue("@Cashier_Cheques", T_Cashier_Cheque_Balance.Text)
                cmd.Parameters.AddWithValue("@Last_modified", Transfer_Date)
                cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                ' The statement row is a credit on the side that gave the funds; Balance_After is
                ' read from whichever summary box was just lowered.
                If RB_CA_Cashier.Checked Then
                    sql = " Insert Into Fund_Statement ( Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values ('SYSTEM',@Entry_date,'0',@Amount,@Balance_Before,@Balance_After,'Cashier','Transfer Cheques',N'CHEQUES',@Notes,'2')"
                ElseIf RB_CA_Safe.Checked Then
                    sql = " Insert Into Fund_Statement (Name, Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values ('SYSTEM',@Entry_date,'0',@Amount,@Balance_Before,@Balance_After,'Safe','Transfer Cheques',N'CHEQUES',@Notes,'2')"
                End If
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Entry_date", Transfer_Date)
                cmd.Parameters.AddWithValue("@Amount", T_CA_Transfer_Amount.Text)
                cmd.Parameters.AddWithValue("@Balance_Before", Balance_Before)
                If RB_CA_Cashier.Checked Then
                    cmd.Parameters.AddWithValue("@Balance_After", T_Cashier_Cheque_Balance.Text)
                Else
                    cmd.Parameters.AddWithValue("@Balance_After", T_Safe_Cheque_Balance.Text)
                End If
                cmd.Parameters.AddWithValue("@Notes", T_CA_Transfer_Notes.Text)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            ElseIf Source = "Cash" Then
                sql = "Update Setup_Accounts set balance= @Balance where id= @ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Balance", A_Balance)
                cmd.Parameters.AddWithValue("@ID", A_ID)
                Try
                    con.Open()
                    cmd.ExecuteNonQuery()
                Finally
                    con.Close()
                End Try
                sql = " Insert Into Bank_History ( Entry_date,Debit,Credit,balance_before,balance_after,Reference,S_ID,R_ID,A_ID,Notes) values (@Entry_date,@Amount,'0',@Balance_Before,@Balance_After,'Transfer Cash',@ID,@ID,@ID,@Notes)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Entry_date", Transfer_Date)
                cmd.Parameters.AddWithValue("@Amount", T_CA_Transfer_Amount.Text)
                cmd.Parameters.AddWithValue("@Balance_Before", A_Balance_Before)
                cmd.Parameters.AddWithValue("@Balance_After", A_Balance)
                cmd.Parameters.AddWithValue("@ID", A_ID)
                cmd.Parameters.AddWithValue("@Notes", T_CA_Transfer_Notes.Text)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                If RB_CA_Cashier.Checked Then
                    Balance_Before = T_Cashier_Balance_USD.Text
                    T_Cashier_Balance_USD.Text = T_Cashier_Balance_USD.Text - T_CA_Transfer_Amount.Text
                    T_CA_Cashier_Balance.Text = T_CA_Cashier_Balance.Text - T_CA_Transfer_Amount.Text
                ElseIf RB_CA_Safe.Checked Then
                    Balance_Before = T_Safe_Cash_Balance.Text
                    T_Safe_Cash_Balance.Text = T_Safe_Cash_Balance.Text - T_CA_Transfer_Amount.Text
                    T_CA_Safe_Balance.Text = T_CA_Safe_Balance.Text - T_CA_Transfer_Amount.Text
                End If
                sql = "Insert into funds(Safe_Cash, Cashier_Cash,Safe_Cheques,Cashier_Cheques,Last_modified,Modified_By) values " &
                  "(@Safe_Cash,@Cashier_Cash,@Safe_Cheques,@Cashier_Cheques,@Last_modified,@Modified_By)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Safe_Cash", T_Safe_Cash_Balance.Text)
                cmd.Parameters.AddWithValue("@Cashier_Cash", T_Cashier_Balance_USD.Text)
                cmd.Parameters.AddWithValue("@Safe_Cheques", T_Safe_Cheque_Balance.Text)
                cmd.Parameters.AddWithValue("@Cashier_Cheques", T_Cashier_Cheque_Balance.Text)
                cmd.Parameters.AddWithValue("@Last_modified", Transfer_Date)
                cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                If RB_CA_Cashier.Checked Then
                    sql = " Insert Into Fund_Statement ( Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values ('SYSTEM',@Entry_date,'0',@Amount,@Balance_Before,@Balance_After,'Cashier','Transfer Cash',N'CASH',@Notes,'2')"
                ElseIf RB_CA_Safe.Checked Then
                    sql = " Insert Into Fund_Statement ( Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values ('SYSTEM',@Entry_date,'0',@Amount,@Balance_Before,@Balance_After,'Safe','Transfer Cash',N'CASH',@Notes,'2')"
                End If
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Entry_date", Transfer_Date)
                cmd.Parameters.AddWithValue("@Amount", T_CA_Transfer_Amount.Text)
                cmd.Parameters.AddWithValue("@Balance_Before", Balance_Before)
                If RB_CA_Cashier.Checked Then
                    cmd.Parameters.AddWithValue("@Balance_After", T_Cashier_Balance_USD.Text)
                Else
                    cmd.Parameters.AddWithValue("@Balance_After", T_Safe_Cash_Balance.Text)
                End If
                cmd.Parameters.AddWithValue("@Notes", T_CA_Transfer_Notes.Text)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

            End If
            ' Load_Summary resets A_ID and refills CB_Account, so the next transfer needs the
            ' account picked again.
            Cls_Other_Functions.LocalizedMsgBox("Amount Successfully transferred")
            T_CA_Transfer_Amount.Clear()
            T_CA_Transfer_Notes.Clear()
            RB_CA_Cashier.Checked = False
            RB_CA_Safe.Checked = False
            Load_Summary()
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub
End Class
