' Part G: the business day (start / end of day), client receipt vouchers and their re-print, client and
' account payment vouchers and their re-print, supplier credit notes, expenses (new / delete), balance
' adjustments, cancelling a receipt or payment voucher, funds management, and the amount in words.
Imports System.Data.SqlClient
Imports System.Reflection

Public Class PartGTests

#Region "Master data and helpers"

    Private Shared Function NewClient(name As String, balance As Decimal) As String
        Exec("insert into Clients (Name,Mobile,Email,address,MOF,Room,Remarks,Code,Fidelity_Discount,Account_Balance,Sessions,Delete_Flag) values (@p0,'03111222','','Beirut','','','',@p0,'0',@p1,0,'0')", name, balance)
        Return Db.Scalar("select max(ID) from Clients where Name=@p0", name).ToString()
    End Function

    Private Shared Function NewSupplier(name As String, balance As Decimal) As String
        Exec("insert into Suppliers (Name,Type,account_balance,Phone,mobile,email,address,Active_Date,remarks,MOF,delete_Flag) values (@p0,'Supplier',@p1,'01','03999888','','Beirut',GETDATE(),'','','0')", name, balance)
        Return Db.Scalar("select max(ID) from Suppliers where Name=@p0", name).ToString()
    End Function

    ''' <summary>The warehouse the vouchers book to (App.config "Default Warehouse"), as Setup > Warehouses keeps it.</summary>
    Private Shared Sub EnsureWarehouse()
        If CInt(Db.Scalar("select count(*) from Setup_warehouses where Warehouse='Main'")) = 0 Then
            Exec("insert into Setup_warehouses (Warehouse,Account,Account_Cheques,Account_Secondary,Account_USD,Delete_Flag) values ('Main',0,0,0,0,'0')")
        End If
        Exec("update Setup_warehouses set Account=isnull(Account,0),Account_Cheques=isnull(Account_Cheques,0),Account_Secondary=isnull(Account_Secondary,0) where Warehouse='Main'")
    End Sub

    Private Shared Function Num(v As Object) As Decimal
        If v Is Nothing OrElse IsDBNull(v) Then Return 0D
        Return CDec(v)
    End Function

    ''' <summary>Frm_Main behind the licence gate, with a business day open (Start Day when none is).</summary>
    Private Shared Sub EnsureMainWithDay()
        If Not Forms.Frm_Main.Visible Then Ui.OpenMain()
        If Forms.Frm_Main.DAY_FLAG <> 1 Then Ui.Click(Forms.Frm_Main.MI_Start_Day)
        EnsureWarehouse()
    End Sub

    Private Shared Sub ClickRow(form As Object, dg As DataGridView, handler As String, row As Integer)
        Ui.Run(Sub()
                   dg.CurrentCell = dg(1, row)
                   dg.Rows(row).Selected = True
                   Raise(form, handler, dg, New DataGridViewCellEventArgs(0, row))
               End Sub)
    End Sub

    Private Shared Function RowOf(dg As DataGridView, col As Integer, text As String) As Integer
        For r = 0 To dg.RowCount - 1
            If dg(col, r).Value IsNot Nothing AndAlso dg(col, r).Value.ToString() = text Then Return r
        Next
        Throw New Xunit.Sdk.XunitException("no row shows " & text)
    End Function

    Private Shared Sub Shot(name As String)
        IO.Directory.CreateDirectory("/tmp/partg")
        Ui.Screenshot("/tmp/partg/" & name & ".png")
    End Sub

#End Region

#Region "G1 start the business day and end it"

    <Fact>
    Public Sub G1_StartDay_ThenEndOfDay_RefusedWhileAnOrderIsOpen_ThenClosesTheDay()
        ' No day open: Frm_Main says so and offers Start Day.
        Exec("update operation_Shift set status='1' where status='0'")
        Exec("update operation_day set status='1' where status='0'")
        Dim shown = Ui.Run(Sub() Ui.OpenMain())
        Dim main = Forms.Frm_Main
        Assert.Contains(shown, Function(m) m.Contains("Start Day is not Executed Yet"))
        Assert.Equal("Start Day", main.MI_Start_Day.Text)
        Dim before = Num(Db.Scalar("select max(order_id) from operation_day where status='1' and operation_day=@p0", Today))

        shown = Ui.Click(main.MI_Start_Day)
        Assert.Contains("Start DAY Successfully Done!", shown)
        Dim orderId = before + 1
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from operation_day where status='0' and operation_day=@p0 and order_id=@p1", Today, orderId)))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from operation_Shift where status='0' and operation_day=@p0 and order_id=@p1 and Shift_id=1 and employee='ADMIN'", Today, orderId)))
        Assert.Equal("End Of Day", main.MI_Start_Day.Text)
        Assert.True(main.MI_Operations.Enabled)

        ' An open order of the day blocks the end of day.
        Exec("insert into Order_Main (C_ID,O_Date,O_Status,delete_flag,Payment_Flag,operation_day,Operation_Day_Order_ID,shift_id) values (0,GETDATE(),'0','0','0',@p0,@p1,1)", Today, orderId)
        Ui.Click(main.MI_Start_Day)
        Dim eod = Forms.Frm_End_Of_Day
        Assert.True(eod.Visible)
        Assert.Equal(orderId.ToString(), eod.T_Operation_Day_Order_ID.Text)
        Assert.Equal("1", eod.T_Open_Orders.Text)
        Shot("g1_end_of_day")
        shown = Ui.Click(eod.B_End_Day)
        Assert.Contains("All orders must be closed, and settled to end the day", shown)
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from operation_day where status='0' and order_id=@p0", orderId)))

        ' Closed and settled: the day and its shift end, the day's figures go by SMS to the numbers
        ' kept in email_library, and the next Start Day numbers a new day.
        Exec("update Order_Main set O_Status='1',Payment_Flag='1' where operation_day=@p0 and Operation_Day_Order_ID=@p1", Today, orderId)
        Dim mobile = "961" & DateTime.Now.ToString("HHmmssff")
        Exec("insert into email_library (Email,Mobile) values ('',@p0)", mobile)
        Assert.True(eod.CB_Send_SMS.Visible)
        eod.CB_Send_SMS.Checked = True
        shown = Ui.Click(eod.B_End_Day)
        ' The row without an e-mail would stop the report mails of later tests at its address.
        Exec("delete from email_library where Mobile=@p0", mobile)
        Assert.Contains("END OF DAY Successfully Done!", shown)
        Dim sms = Db.Scalar("select SMS_Body from Bulk_SMS_Details where Mobile_Number=@p0", mobile)
        Assert.NotNull(sms)
        Assert.StartsWith("Total Sales:", sms.ToString())
        Assert.Contains("Total Expenses:", sms.ToString())
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from operation_day where status='0'")))
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from operation_Shift where status='0'")))
        Assert.Equal("Start Day", main.MI_Start_Day.Text)
        Assert.False(main.MI_Operations.Enabled)

        Ui.Click(main.MI_Start_Day)
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from operation_day where status='0' and operation_day=@p0 and order_id=@p1", Today, orderId + 1)))
        Assert.Equal(1, main.DAY_FLAG)
    End Sub

#End Region

#Region "G2 client receipt voucher, G3 its re-print"

    ''' <summary>CLIENT RECEIPT VOUCHER: picks the client and opens the voucher in NEW mode.</summary>
    Private Shared Function OpenReceiptVoucher(client As String) As POS.Frm_Accounts_Client_Payment
        EnsureMainWithDay()
        Ui.Click(Forms.Frm_Main.B_Client_Receipt_Voucher)
        PickInLookUp(client)
        Return Forms.Frm_Accounts_Client_Payment
    End Function

    Private Shared Function OpenClientPaymentVoucher(client As String) As POS.Frm_Account_Client_Payment_Voucher
        EnsureMainWithDay()
        Ui.Click(Forms.Frm_Main.ClientPVToolStripMenuItem)
        PickInLookUp(client)
        Return Forms.Frm_Account_Client_Payment_Voucher
    End Function

    Private Shared Function AddPayment(v As POS.Frm_Accounts_Client_Payment, main As String, Optional secondary As String = "") As List(Of String)
        Return Ui.Run(Sub()
                          v.RB_Cash.Checked = True
                          v.T_MAIN_CURRENCY.Text = main
                          v.T_Secondary_Currency.Text = secondary
                          v.B_Add.PerformClick()
                      End Sub)
    End Function

    <Fact>
    Public Sub G2_ReceiptVoucher_TwoCashEntries_AreSaved_BookedAndPrinted()
        Dim client = Unique("RV")
        Dim cid = NewClient(client, 100D)
        Dim v = OpenReceiptVoucher(client)
        Assert.True(v.Visible)
        Assert.Equal(cid, v.T_C_ID.Text)
        Dim receipt = v.T_Receipt_Number.Text
        Dim cashBefore = Num(Db.Scalar("select top 1 Cashier_Cash from funds order by ID desc"))

        ' The amount is mandatory.
        Dim shown = AddPayment(v, "")
        Assert.Contains("Payment Amount is mandatory", shown)
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Payment_Details where Receipt_Number=@p0", receipt)))

        AddPayment(v, "30")
        AddPayment(v, "20.5")
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Payment_Details where Receipt_Number=@p0 and C_ID=@p1 and Type='CASH'", receipt, cid)))
        Assert.Equal(49.5D, Num(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))
        Assert.Equal("50.5", v.T_Total.Text)
        Shot("g2_receipt")

        shown = Ui.Click(v.B_Save_Close)
        Assert.DoesNotContain(shown, Function(m) m.Contains("Failed"))
        Assert.False(v.Visible)
        Assert.Equal(49.5D, Num(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))
        Dim st = Db.Query("select Credit,balance_before,balance_after from Client_Statement where C_ID=@p0 and R_ID=@p1 and Reference='Receipt Voucher'", cid, receipt)
        Assert.Equal(1, st.Rows.Count)
        Assert.Equal(50.5D, Num(st.Rows(0)(0)))
        Assert.Equal(cashBefore + 50.5D, Num(Db.Scalar("select top 1 Cashier_Cash from funds order by ID desc")))
        Assert.True(CInt(Db.Scalar("select count(*) from Fund_Statement where Notes=@p0", receipt)) >= 1)
        Assert.True(CInt(Db.Scalar("select count(*) from Warehouse_Fund_Statement where Notes=@p0 and Action='Client RV'", receipt)) >= 1)
        ' The print form reads Z_Receipt: the voucher with its amount in words, one line per entry.
        Assert.Equal("Fifty US Dollars and Fifty Cents", Db.Scalar("select Invoice_txt from Z_Receipt where Invoice_Id=@p0", receipt).ToString())
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Z_Receipt_Details")))
        Assert.True(Forms.Frm_Print_Receipt.Visible)
        Shot("g2_print")
        Ui.Run(Sub() Forms.Frm_Print_Receipt.Close())

        ' G3: Re-Print Receipt Voucher finds it by number and prints it again.
        Ui.Click(Forms.Frm_Main.RePrintReceiptVoucherToolStripMenuItem)
        Dim lk = Forms.Frm_Lookup_Receipt
        Ui.Run(Sub()
                   lk.T_Receipt_Number.Text = receipt
                   lk.B_Search.PerformClick()
               End Sub)
        Assert.Equal(receipt, lk.DG(1, 0).Value.ToString())
        ClickRow(lk, lk.DG, "DG_CellContentClick", 0)
        Dim p = Forms.Frm_Accounts_Client_Payment
        Assert.True(p.Visible)
        Assert.Equal(2, p.DG_PMT.RowCount - 1)
        Exec("truncate table Z_Receipt")
        Ui.Click(p.B_Save_Close)
        Assert.Equal(client, Db.Scalar("select Client_Name from Z_Receipt where Invoice_Id=@p0", receipt).ToString())
        Assert.True(Forms.Frm_Print_Receipt.Visible)
        Shot("g3_reprint")
        Ui.Run(Sub() Forms.Frm_Print_Receipt.Close())
        ' Printing again books nothing twice.
        Assert.Equal(49.5D, Num(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Client_Statement where C_ID=@p0 and R_ID=@p1", cid, receipt)))
    End Sub

    <Fact>
    Public Sub G2_ReceiptVoucher_CardEntry_GoesToTheCardsBankAccount_AndAChequeToTheCashierCheques()
        Dim client = Unique("RVK")
        Dim cid = NewClient(client, 300D)
        Dim bank = Unique("RVB")
        Exec("insert into Setup_Accounts (Account,Balance,Delete_Flag) values (@p0,1000,'0')", bank)
        Dim bid = Db.Scalar("select max(ID) from Setup_Accounts where Account=@p0", bank).ToString()
        Dim card = Unique("VISA")
        Exec("insert into Setup_Cards_Type (Card_Type,Rate,A_ID,Delete_Flag) values (@p0,2.5,@p1,'0')", card, bid)
        Dim chequeBank = Unique("BNK")
        Exec("insert into Setup_Bank (Bank) values (@p0)", chequeBank)
        Dim before = Db.Query("select top 1 Cashier_Cash,Cashier_Cheques from funds order by ID desc").Rows(0)

        Dim v = OpenReceiptVoucher(client)
        Dim receipt = v.T_Receipt_Number.Text
        ' A card entry needs its card type.
        Dim shown = Ui.Run(Sub()
                               v.RB_Credit_Card.Checked = True
                               v.T_MAIN_CURRENCY.Text = "100"
                               v.B_Add.PerformClick()
                           End Sub)
        Assert.Contains("Card Type is mandatory", shown)
        Ui.Run(Sub()
                   v.CB_Card_Type.SelectedItem = card
                   v.T_MAIN_CURRENCY.Text = "100"
                   v.B_Add.PerformClick()
               End Sub)
        ' Net of the card rate (2.5%), into the card's bank account.
        Assert.Equal(97.5D, Num(Db.Scalar("select Amount_After_Card_Rate from Payment_Details where Receipt_Number=@p0 and Type='CREDIT CARD'", receipt)))
        Assert.Equal(1097.5D, Num(Db.Scalar("select Balance from Setup_Accounts where ID=@p0", bid)))
        ' A second card entry, deleted again: its bank account and the balance label go back.
        Ui.Run(Sub()
                   v.T_MAIN_CURRENCY.Text = "40"
                   v.B_Add.PerformClick()
               End Sub)
        Assert.Equal(1136.5D, Num(Db.Scalar("select Balance from Setup_Accounts where ID=@p0", bid)))
        Ui.Run(Sub()
                   v.DG_PMT.CurrentCell = v.DG_PMT(2, 1)
                   v.DG_PMT.Rows(1).Selected = True
                   Raise(v, "DG_PMT_CellContentClick", v.DG_PMT, New DataGridViewCellEventArgs(0, 1))
               End Sub)
        Assert.Equal(1097.5D, Num(Db.Scalar("select Balance from Setup_Accounts where ID=@p0", bid)))
        Assert.Equal("Balance: 200", v.L_Balance.Text)
        Ui.Run(Sub()
                   v.RB_Cheque.Checked = True
                   v.T_ChequeNum.Text = "778899"
                   v.CB_Bank.SelectedItem = chequeBank
                   v.T_MAIN_CURRENCY.Text = "50"
                   v.B_Add.PerformClick()
               End Sub)
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Payment_Details where Receipt_Number=@p0 and Type='CHEQUES' and Cheque_Number='778899'", receipt)))
        Assert.Equal(150D, Num(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))
        v.CB_Print_Voucher.Checked = False
        shown = Ui.Click(v.B_Save_Close)
        Assert.DoesNotContain(shown, Function(m) m.Contains("Failed"))
        ' The bank line is tied to the receipt on save; cheques go to the cashier's cheques, cash is untouched.
        Assert.Equal(receipt, Db.Scalar("select R_ID from Bank_History where A_ID=@p0 and Reference='RV'", bid).ToString())
        Dim now = Db.Query("select top 1 Cashier_Cash,Cashier_Cheques from funds order by ID desc").Rows(0)
        Assert.Equal(Num(before(0)), Num(now(0)))
        Assert.Equal(Num(before(1)) + 50D, Num(now(1)))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Warehouse_Fund_Statement where Notes=@p0 and Account='CHEQUES'", receipt)))
    End Sub

    <Fact>
    Public Sub G2_ReceiptVoucher_ClosedUnsaved_GivesTheEntriesBack()
        Dim client = Unique("RVX")
        Dim cid = NewClient(client, 80D)
        Dim bank = Unique("RVXB")
        Exec("insert into Setup_Accounts (Account,Balance,Delete_Flag) values (@p0,1000,'0')", bank)
        Dim bid = Db.Scalar("select max(ID) from Setup_Accounts where Account=@p0", bank).ToString()
        Dim card = Unique("VISX")
        Exec("insert into Setup_Cards_Type (Card_Type,Rate,A_ID,Delete_Flag) values (@p0,2.5,@p1,'0')", card, bid)
        Dim v = OpenReceiptVoucher(client)
        Dim receipt = v.T_Receipt_Number.Text
        AddPayment(v, "25")
        Assert.Equal(55D, Num(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))
        ' The label shows the balance after the entries, the entries counted once.
        Assert.Equal("Balance: 55", v.L_Balance.Text)
        Ui.Run(Sub()
                   v.RB_Credit_Card.Checked = True
                   v.CB_Card_Type.SelectedItem = card
                   v.T_MAIN_CURRENCY.Text = "40"
                   v.B_Add.PerformClick()
               End Sub)
        Assert.Equal(1039D, Num(Db.Scalar("select Balance from Setup_Accounts where ID=@p0", bid)))
        Ui.Run(Sub() v.B_CLOSE.PerformClick())
        Assert.Equal(80D, Num(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))
        ' The card's bank account gets back what the unsaved card entry gave it.
        Assert.Equal(1000D, Num(Db.Scalar("select Balance from Setup_Accounts where ID=@p0", bid)))
        Assert.Equal(1000D, Num(Db.Scalar("select balance_after from Bank_History where A_ID=@p0 and Reference='Delete RV'", bid)))
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Payment_Details where Receipt_Number=@p0", receipt)))
    End Sub

    <Fact>
    Public Sub G2_ReceiptVoucher_RefusedStatement_BooksNoFunds()
        Dim client = Unique("RVF")
        Dim cid = NewClient(client, 80D)
        Dim v = OpenReceiptVoucher(client)
        Dim receipt = v.T_Receipt_Number.Text
        Dim cashBefore = Num(Db.Scalar("select top 1 Cashier_Cash from funds order by ID desc"))
        AddPayment(v, "30")
        ' A balance the server cannot take makes the statement insert fail.
        v.T_Account_Before.Text = "n/a"
        Dim shown = Ui.Click(v.B_Save_Close)
        Assert.Contains("Operation Failed.", shown)
        Assert.Equal(cashBefore, Num(Db.Scalar("select top 1 Cashier_Cash from funds order by ID desc")))
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Warehouse_Fund_Statement where Notes=@p0 and Action='Client RV'", receipt)))
        CloseForm(v)
        Assert.Equal(80D, Num(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))
    End Sub

    ' Needs the SMTP server that scripts/stand-ins.sh starts (App.config "SMTP Port", Maildir /tmp/pos/mail) and the
    ' blank layout files it puts where the counter's Setup_Crystal_Reports row names them.
    <Fact>
    Public Sub G2_ReceiptVoucher_DynamicLayout_ShowsTheReport_AndMailsItAsPdf()
        Dim client = Unique("RVM")
        Dim email = client.ToLower() & "@example.com"
        Dim cid = NewClient(client, 0D)
        Exec("update Clients set Email=@p0 where ID=@p1", email, cid)
        Ui.OpenMain()
        EnsureMainWithDay()
        ' Help > Admin Portal turns the dynamic layouts on.
        Ui.Click(Forms.Frm_Main.MI_Admin_Portal)
        Dim portal = Forms.Frm_Admin_Portal
        Dim pdf As String
        Try
            Ui.Run(Sub() portal.CB_Dynamic_Print_out.Checked = True)
            Ui.Click(portal.B_Update_Dynamic_Print_Layout)
            Dim v = OpenReceiptVoucher(client)
            AddPayment(v, "12")
            AddPayment(v, "30")
            Ui.Click(v.B_Save_Close)
            Dim d = Forms.Frm_Print_Receipt_Dynamic
            Assert.True(d.Visible)
            Assert.Equal(email, d.Email)
            Assert.Contains(ViewerRows(d), Function(r) r.Contains(client) AndAlso r.Contains("42"))
            Shot("g2_dynamic")
            ' SEND BY EMAIL: the voucher as PDF to the client's address.
            Dim shown = Ui.Click(d.Button1)
            Assert.Empty(shown)
            pdf = d.file_name_dir
            Assert.True(IO.File.Exists(pdf))
            Assert.False(d.Visible)
        Finally
            Ui.Run(Sub() portal.CB_Dynamic_Print_out.Checked = False)
            Ui.Click(portal.B_Update_Dynamic_Print_Layout)
            Ui.Run(Sub() portal.Close())
        End Try
        Dim mail As String = Nothing
        For i = 1 To 50
            mail = IO.Directory.GetFiles("/tmp/pos/mail/new").Select(Function(f) IO.File.ReadAllText(f)).FirstOrDefault(Function(t) t.Contains(email))
            If mail IsNot Nothing Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.NotNull(mail)
        Assert.Contains("Subject: POS - Receipt Voucher", mail)
        Assert.Contains(IO.Path.GetFileName(pdf), mail)
    End Sub

    <Fact>
    Public Sub G4_ClientPaymentVoucher_PaysTheClient_FromTheCashier()
        Dim client = Unique("PVC")
        Dim cid = NewClient(client, -60D)
        Dim v = OpenClientPaymentVoucher(client)
        Assert.True(v.Visible)
        Assert.Equal(cid, v.T_S_ID.Text)
        Dim pv = v.T_Receipt_Number.Text
        Dim cashBefore = Num(Db.Scalar("select top 1 Cashier_Cash from funds order by ID desc"))

        ' An amount is mandatory.
        Dim shown = Ui.Run(Sub()
                               v.RB_Cash.Checked = True
                               v.T_AMOUNT_Main.Text = "0"
                               v.T_Amount_Secondary.Text = "0"
                               v.B_Add.PerformClick()
                           End Sub)
        Assert.Contains("Payment Amount is mandatory", shown)
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Client_PV_Details where Receipt_Number=@p0", pv)))

        For Each amount In {"40", "15"}
            Ui.Run(Sub()
                       v.RB_Cashier.Checked = True
                       v.RB_Cash.Checked = True
                       v.T_AMOUNT_Main.Text = amount
                       v.B_Add.PerformClick()
                   End Sub)
        Next
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Client_PV_Details where Receipt_Number=@p0 and C_ID=@p1", pv, cid)))
        Shot("g4_client_pv")
        shown = Ui.Click(v.B_Save_Close)
        Assert.DoesNotContain(shown, Function(m) m.Contains("Failed"))
        Assert.False(v.Visible)
        Assert.Equal(-5D, Num(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))
        Assert.Equal(55D, Num(Db.Scalar("select Debit from Client_Statement where C_ID=@p0 and R_ID=@p1 and Reference='Client PV'", cid, pv)))
        Assert.Equal(cashBefore - 55D, Num(Db.Scalar("select top 1 Cashier_Cash from funds order by ID desc")))
        Assert.Equal("Fifty-Five US Dollars", Db.Scalar("select Invoice_txt from Z_Receipt where Invoice_Id=@p0", pv).ToString())
    End Sub

    <Fact>
    Public Sub G4_ClientPaymentVoucher_WithACheque_IsBookedOnce_AndClosedUnsavedGivesOnlyTheChequeBack()
        Dim client = Unique("PVQ")
        Dim cid = NewClient(client, -60D)
        Dim v = OpenClientPaymentVoucher(client)
        Dim pv = v.T_Receipt_Number.Text
        Dim addCheque = Sub(amount As String)
                            Ui.Run(Sub()
                                       v.RB_Cashier.Checked = True
                                       v.RB_Cheque.Checked = True
                                       v.T_AMOUNT_Main.Text = amount
                                       v.T_ChequeNum.Text = "CQ-" & amount
                                       v.CB_Bank.Text = "BLOM"
                                       v.B_Add.PerformClick()
                                   End Sub)
                        End Sub

        ' 10 cash and a cheque of 50; the cheque lowers the stored balance at once.
        Ui.Run(Sub()
                   v.RB_Cashier.Checked = True
                   v.RB_Cash.Checked = True
                   v.T_AMOUNT_Main.Text = "10"
                   v.B_Add.PerformClick()
               End Sub)
        addCheque("50")
        ' Both amount boxes empty, as each add leaves them: refused.
        Dim shown = Ui.Run(Sub()
                               v.RB_Cash.Checked = True
                               v.T_AMOUNT_Main.Text = ""
                               v.T_Amount_Secondary.Text = ""
                               v.B_Add.PerformClick()
                           End Sub)
        Assert.Contains("Payment Amount is mandatory", shown)
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Client_PV_Details where Receipt_Number=@p0", pv)))
        Assert.Equal(-110D, Num(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))

        ' Closed unsaved: the rows go and only the cheque is given back.
        Ui.Run(Sub() v.B_CLOSE.PerformClick())
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Client_PV_Details where Receipt_Number=@p0", pv)))
        Assert.Equal(-60D, Num(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))

        ' A new voucher with a cheque of 50, saved after another counter booked 100 to the client:
        ' both stay, and the statement starts from the balance before this voucher.
        v = OpenClientPaymentVoucher(client)
        pv = v.T_Receipt_Number.Text
        addCheque("50")
        Exec("update Clients set Account_Balance=Account_Balance+100 where ID=@p0", cid)
        shown = Ui.Click(v.B_Save_Close)
        Assert.DoesNotContain(shown, Function(m) m.Contains("Failed"))
        Assert.False(v.Visible)
        Assert.Equal(90D, Num(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))
        Dim st = Db.Query("select Debit,Balance_Before,Balance_After from Client_Statement where C_ID=@p0 and R_ID=@p1 and Reference='Client PV'", cid, pv)
        Assert.Equal(50D, Num(st.Rows(0)(0)))
        Assert.Equal(40D, Num(st.Rows(0)(1)))
        Assert.Equal(90D, Num(st.Rows(0)(2)))
    End Sub

    <Fact>
    Public Sub G4_ClientPaymentVoucher_BankCheque_DeletedOrClosedUnsaved_GivesTheBankAccountBack()
        Dim client = Unique("PVB")
        Dim cid = NewClient(client, -60D)
        Dim bank = Unique("PVBA")
        Exec("insert into Setup_Accounts (Account,Balance,Delete_Flag) values (@p0,1000,'0')", bank)
        Dim bid = Db.Scalar("select max(ID) from Setup_Accounts where Account=@p0", bank).ToString()
        Dim v = OpenClientPaymentVoucher(client)
        Ui.Run(Sub()
                   v.RB_Cashier.Checked = True
                   v.RB_Bank_Account.Checked = True
                   v.CB_Account.SelectedItem = bank
               End Sub)
        For Each amount In {"100", "40"}
            Ui.Run(Sub()
                       v.RB_Cheque.Checked = True
                       v.T_AMOUNT_Main.Text = amount
                       v.T_ChequeNum.Text = "CQ-" & amount
                       v.CB_Bank.Text = "BLOM"
                       v.B_Add.PerformClick()
                   End Sub)
        Next
        Assert.Equal(860D, Num(Db.Scalar("select Balance from Setup_Accounts where ID=@p0", bid)))
        Assert.Equal(-200D, Num(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))

        ' The cheque of 100 deleted: the client and the bank account get it back, with a history row.
        ClickRow(v, v.DG_PMT, "DG_PMT_CellContentClick", 0)
        Assert.Equal(960D, Num(Db.Scalar("select Balance from Setup_Accounts where ID=@p0", bid)))
        Assert.Equal(960D, Num(Db.Scalar("select balance_after from Bank_History where A_ID=@p0 and Reference='Delete Client PV'", bid)))
        Assert.Equal(-100D, Num(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))

        ' Closed unsaved: the cheque of 40 goes back too.
        CloseForm(v)
        Assert.Equal(1000D, Num(Db.Scalar("select Balance from Setup_Accounts where ID=@p0", bid)))
        Assert.Equal(-60D, Num(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))
    End Sub

    <Fact>
    Public Sub G4_ClientPaymentVoucher_OpenOnTwoCounters_EachKeepsItsOwnNumberAndRows()
        Dim client = Unique("PVT")
        Dim cid = NewClient(client, -60D)
        Dim v = OpenClientPaymentVoucher(client)
        ' Another counter opens a new voucher before this one stores a row; then each adds 10 cash.
        Dim other As New POS.Frm_Account_Client_Payment_Voucher With {.RECEIVER = "NEW"}
        Ui.Run(Sub()
                   other.T_S_ID.Text = cid
                   other.T_Account.Text = "-60"
                   other.Show()
               End Sub)
        For Each f In {v, other}
            Ui.Run(Sub()
                       f.RB_Cashier.Checked = True
                       f.RB_Cash.Checked = True
                       f.T_AMOUNT_Main.Text = "10"
                       f.B_Add.PerformClick()
                   End Sub)
        Next
        Dim pv = v.T_Receipt_Number.Text, pv2 = other.T_Receipt_Number.Text
        ' The other voucher closed unsaved takes only its own row.
        CloseForm(other)
        Dim kept = CInt(Db.Scalar("select count(*) from Client_PV_Details where Receipt_Number=@p0", pv))
        CloseForm(v)
        Assert.NotEqual(pv, pv2)
        Assert.Equal(1, kept)
    End Sub

#End Region

#Region "G5 account payment voucher and its print, G6 its re-print"

    Private Shared Function OpenPaymentVoucher(supplier As String) As POS.Frm_Accounts_Supplier_Payment
        EnsureMainWithDay()
        Ui.Click(Forms.Frm_Main.B_Account_Payment_Voucher)
        PickInLookUp(supplier)
        Return Forms.Frm_Accounts_Supplier_Payment
    End Function

    Private Shared Function AddSupplierPayment(v As POS.Frm_Accounts_Supplier_Payment, amount As String, Optional source As RadioButton = Nothing) As List(Of String)
        Return Ui.Run(Sub()
                          If source IsNot Nothing Then source.Checked = True
                          v.RB_Cash.Checked = True
                          v.T_AMOUNT_Main.Text = amount
                          v.B_Add.PerformClick()
                      End Sub)
    End Function

    <Fact>
    Public Sub G5_PaymentVoucher_TwoEntries_LowerTheSupplierBalance_AndPrint_G6_Reprint()
        Dim supplier = Unique("PVS")
        Dim sid = NewSupplier(supplier, 500D)
        Dim v = OpenPaymentVoucher(supplier)
        Assert.True(v.Visible)
        Assert.Equal(sid, v.T_S_ID.Text)
        Dim pv = v.T_Receipt_Number.Text
        Dim cashBefore = Num(Db.Scalar("select top 1 Cashier_Cash from funds order by ID desc"))

        v.T_Amount_Secondary.Text = "0"
        Dim shown = AddSupplierPayment(v, "0")
        Assert.Contains("Payment Amount is mandatory", shown)
        AddSupplierPayment(v, "100", v.RB_Cashier)
        AddSupplierPayment(v, "50", v.RB_Cashier)
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Supplier_Payment_Details where Receipt_Number=@p0 and S_ID=@p1", pv, sid)))
        Shot("g5_payment")
        shown = Ui.Click(v.B_Save_Close)
        Assert.DoesNotContain(shown, Function(m) m.Contains("Failed"))
        Assert.False(v.Visible)
        Assert.Equal(350D, Num(Db.Scalar("select account_balance from Suppliers where ID=@p0", sid)))
        Assert.Equal(150D, Num(Db.Scalar("select Debit from Supplier_Statement where S_ID=@p0 and R_ID=@p1 and Reference='Payment Voucher'", sid, pv)))
        Assert.Equal(cashBefore - 150D, Num(Db.Scalar("select top 1 Cashier_Cash from funds order by ID desc")))
        Assert.Equal("One Hundred Fifty US Dollars", Db.Scalar("select Invoice_txt from Z_Receipt where Invoice_Id=@p0", pv).ToString())
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Z_Receipt_Details")))
        Assert.True(Forms.Frm_Print_Payment_Voucher.Visible)
        Shot("g5_print")
        Ui.Run(Sub() Forms.Frm_Print_Payment_Voucher.Close())

        ' G6: Reprint Payment Voucher finds it by number and prints it again, booking nothing.
        Ui.Click(Forms.Frm_Main.ReprintPaymentVoucherToolStripMenuItem)
        Dim lk = Forms.Frm_Lookup_Payment
        Ui.Run(Sub()
                   lk.T_Payment_Number.Text = pv
                   lk.B_Search.PerformClick()
               End Sub)
        Assert.Equal(pv, lk.DG(1, 0).Value.ToString())
        ClickRow(lk, lk.DG, "DG_CellContentClick", 0)
        Dim p = Forms.Frm_Accounts_Supplier_Payment
        Assert.True(p.Visible)
        Assert.Equal(2, p.DG_PMT.RowCount - 1)
        Exec("truncate table Z_Receipt")
        Ui.Click(p.B_Save_Close)
        Assert.False(p.Visible)
        Assert.Equal(supplier, Db.Scalar("select Client_Name from Z_Receipt where Invoice_Id=@p0", pv).ToString())
        Assert.True(Forms.Frm_Print_Payment_Voucher.Visible)
        Shot("g6_reprint")
        Ui.Run(Sub() Forms.Frm_Print_Payment_Voucher.Close())
        Assert.Equal(350D, Num(Db.Scalar("select account_balance from Suppliers where ID=@p0", sid)))
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Supplier_Payment_Details where Receipt_Number=@p0", pv)))
    End Sub

    <Fact>
    Public Sub G5_PaymentVoucher_ChequeFromTheCashier_IsTaken_AndClosedUnsavedGivesTheBankAndSupplierBack()
        Dim supplier = Unique("PVQ")
        Dim sid = NewSupplier(supplier, 500D)
        Dim bank = Unique("PVA")
        Exec("insert into Setup_Accounts (Account,Balance,Delete_Flag) values (@p0,1000,'0')", bank)
        Dim bid = Db.Scalar("select max(ID) from Setup_Accounts where Account=@p0", bank).ToString()
        Dim v = OpenPaymentVoucher(supplier)
        Dim pv = v.T_Receipt_Number.Text

        ' Both amount boxes empty, as each add leaves them: refused.
        Dim shown = Ui.Run(Sub()
                               v.RB_Cashier.Checked = True
                               v.RB_Cash.Checked = True
                               v.T_AMOUNT_Main.Text = ""
                               v.T_Amount_Secondary.Text = ""
                               v.B_Add.PerformClick()
                           End Sub)
        Assert.Contains("Payment Amount is mandatory", shown)
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Supplier_Payment_Details where Receipt_Number=@p0", pv)))

        ' A cheque from the cashier needs no bank account.
        shown = Ui.Run(Sub()
                           v.RB_Cheque.Checked = True
                           v.T_AMOUNT_Main.Text = "30"
                           v.T_ChequeNum.Text = "CQ-1"
                           v.CB_Bank.Text = "BLOM"
                           v.B_Add.PerformClick()
                       End Sub)
        Assert.DoesNotContain(shown, Function(m) m.Contains("mandatory"))
        ' A cheque from a bank account lowers that account at once.
        Ui.Run(Sub()
                   v.RB_Bank_Account.Checked = True
                   v.CB_Account.SelectedItem = bank
                   v.T_AMOUNT_Main.Text = "100"
                   v.B_Add.PerformClick()
               End Sub)
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Supplier_Payment_Details where Receipt_Number=@p0 and Payment_Type='CHEQUE'", pv)))
        Assert.Equal(900D, Num(Db.Scalar("select Balance from Setup_Accounts where ID=@p0", bid)))
        Assert.Equal("Balance: 370", v.L_Balance.Text)

        ' Closed unsaved: the rows go, the bank account gets its 100 back and the supplier owes what it did.
        Ui.Run(Sub() v.B_CLOSE.PerformClick())
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Supplier_Payment_Details where Receipt_Number=@p0", pv)))
        Assert.Equal(1000D, Num(Db.Scalar("select Balance from Setup_Accounts where ID=@p0", bid)))
        Assert.Equal(500D, Num(Db.Scalar("select account_balance from Suppliers where ID=@p0", sid)))
    End Sub

#End Region

#Region "G7 supplier credit note"

    <Fact>
    Public Sub G7_SupplierCreditNote_LowersTheBalance_WithStatementAndAdjustment()
        Dim supplier = Unique("CNS")
        Dim sid = NewSupplier(supplier, 150.5D)
        EnsureMainWithDay()
        Ui.Click(Forms.Frm_Main.MI_Account_Credit_Note)
        Dim f = Forms.Frm_Operations_Supplier_Credit_Note
        Assert.True(f.Visible)

        ' The amount is mandatory.
        Dim shown = Ui.Click(f.B_Save_Close)
        Assert.Contains("Amount is mandatory", shown)

        Ui.Click(f.BP_Load)
        PickInLookUp(supplier)
        Assert.Equal(supplier, f.T_Name.Text)
        Assert.Equal(sid, f.Ref_ID)
        ' A lone dot, which the amount box lets through, is no amount either.
        Ui.Run(Sub()
                   f.T_Amount.Text = "."
                   f.T_Reason.Text = "Damaged goods"
               End Sub)
        Assert.Contains("Amount is mandatory", Ui.Click(f.B_Save_Close))
        Ui.Run(Sub()
                   f.T_Amount.Text = "20.25"
                   f.T_Reason.Text = "Damaged goods"
               End Sub)
        Shot("g7_credit_note")
        shown = Ui.Click(f.B_Save_Close)
        Assert.Contains("Credit Note Saved Successfully", shown)
        Assert.Equal(130.25D, Num(Db.Scalar("select account_balance from Suppliers where ID=@p0", sid)))
        Assert.Equal(20.25D, Num(Db.Scalar("select Debit from Supplier_Statement where S_ID=@p0 and Reference='CREDIT NOTE'", sid)))
        Dim adj = Db.Query("select Credit,Debit,Reason,Adjustment_Type from Adjustments where Ref_Id=@p0 and Ref='Supplier'", sid)
        Assert.Equal(1, adj.Rows.Count)
        Assert.Equal(20.25D, Num(adj.Rows(0)(0)))
        Assert.Equal("Damaged goods", adj.Rows(0)(2).ToString())
    End Sub

#End Region

#Region "G8 new expense (optionally paying the supplier), G9 delete an expense"

    Private Shared Function NewExpense(supplier As String) As POS.Frm_Operations_Expenses_New
        EnsureMainWithDay()
        Ui.Click(Forms.Frm_Main.B_New_Expense)
        Dim f = Forms.Frm_Operations_Expenses_New
        Ui.Click(f.BP_Load_Client)
        PickInLookUp(supplier)
        Return f
    End Function

    <Fact>
    Public Sub G8_Expense_IsBookedToTheSupplier_AndCanBePaidAtOnce()
        Dim supplier = Unique("EXS")
        Dim sid = NewSupplier(supplier, 200D)
        Dim f = NewExpense(supplier)
        Assert.True(f.Visible)
        Assert.Equal(sid, f.T_S_ID.Text)
        Dim eid = f.T_E_ID.Text

        ' The amount is mandatory.
        Dim shown = Ui.Run(Sub()
                               f.CB_Expense_Type.Text = "Rent"
                               f.T_AMOUNT_USD.Text = ""
                               f.T_AMOUNT_LBP.Text = ""
                               f.Button3.PerformClick()
                           End Sub)
        Assert.Contains("Amount Is Mandatory", shown)

        shown = Ui.Run(Sub()
                           f.CB_Expense_Type.Text = "Rent"
                           f.T_AMOUNT_USD.Text = "35"
                           f.T_Remarks.Text = "December rent"
                           f.CB_Settle_Payment.Checked = False
                           f.Button3.PerformClick()
                       End Sub)
        Assert.Contains("Expense Item Successfully Saved", shown)
        Dim ex = Db.Query("select Total,S_ID,Expense_Type,Remarks,delete_flag from Expenses where E_ID=@p0", eid)
        Assert.Equal(1, ex.Rows.Count)
        Assert.Equal(35D, CDec(ex.Rows(0)(0)))
        Assert.Equal(sid, ex.Rows(0)(1).ToString())
        Assert.Equal("Rent", ex.Rows(0)(2).ToString())
        Assert.Equal(235D, Num(Db.Scalar("select account_balance from Suppliers where ID=@p0", sid)))
        Assert.Equal(235D, Num(Db.Scalar("select balance_after from Supplier_Statement where S_ID=@p0 and Reference='EXPENSE' and R_ID=@p1", sid, eid)))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Setup_Expense where Expense='Rent'")))
        Assert.False(f.Visible)
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Expenses where E_ID=@p0", eid)))

        ' A second expense, settled at once: the payment voucher opens with the expense and its amount.
        f = NewExpense(supplier)
        Dim eid2 = f.T_E_ID.Text
        Assert.NotEqual(eid, eid2)
        Ui.Run(Sub()
                   f.CB_Expense_Type.Text = "Electricity"
                   f.T_AMOUNT_USD.Text = "40"
                   f.CB_Settle_Payment.Checked = True
                   f.Button3.PerformClick()
               End Sub)
        Assert.Equal(275D, Num(Db.Scalar("select account_balance from Suppliers where ID=@p0", sid)))
        Dim pay = Forms.Frm_Accounts_Supplier_Payment
        Assert.True(pay.Visible)
        Assert.Equal(eid2, pay.E_ID)
        Assert.Equal("40", pay.T_AMOUNT_Main.Text)
        Ui.Run(Sub() pay.B_Add.PerformClick())
        shown = Ui.Click(pay.B_Save_Close)
        Assert.DoesNotContain(shown, Function(m) m.Contains("Failed"))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Supplier_Payment_Details where E_ID=@p0 and S_ID=@p1", eid2, sid)))
        Assert.Equal(235D, Num(Db.Scalar("select account_balance from Suppliers where ID=@p0", sid)))
        ' The expense voucher prints on A4 ("Print Voucher" = A4) with the expense number and type.
        Assert.Equal("Electricity", Db.Scalar("select Address from Z_Receipt where Invoice_Id=@p0", eid2).ToString())
        Assert.True(Forms.Frm_Print_Payment_Voucher_A4.Visible)
        Shot("g8_expense_voucher")
        Ui.Run(Sub() Forms.Frm_Print_Payment_Voucher_A4.Close())

        ' SAVE & NEW keeps the form open: the next expense is a new one, from the balance the first left.
        f = NewExpense(supplier)
        Dim eid3 = f.T_E_ID.Text
        For Each amount In {"10", "15"}
            Ui.Run(Sub()
                       f.CB_Expense_Type.Text = "Water"
                       f.T_AMOUNT_USD.Text = amount
                       Raise(f, "Button2_Click", f.Button2, EventArgs.Empty)
                   End Sub)
        Next
        Dim eid4 = f.T_E_ID.Text
        Ui.Run(Sub() f.Button4.PerformClick())
        Assert.Equal(10D, Num(Db.Scalar("select Total from Expenses where E_ID=@p0", eid3)))
        Assert.Equal(15D, Num(Db.Scalar("select Total from Expenses where E_ID=@p0", CInt(eid3) + 1)))
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Expenses where E_ID=@p0", eid4)))
        Assert.Equal(260D, Num(Db.Scalar("select account_balance from Suppliers where ID=@p0", sid)))
        Assert.Equal(260D, Num(Db.Scalar("select balance_after from Supplier_Statement where S_ID=@p0 and Reference='EXPENSE' and R_ID=@p1", sid, CInt(eid3) + 1)))
    End Sub

    <Fact>
    Public Sub G8_Expense_OpenOnTwoCounters_EachKeepsItsOwnNumber()
        Dim supplier = Unique("EXT")
        NewSupplier(supplier, 0D)
        Dim f = NewExpense(supplier)
        Dim eid = f.T_E_ID.Text
        ' Another user opens a new expense on another counter while this one is open.
        Dim user = Forms.Frm_Login.T_USER.Text
        Dim other As New POS.Frm_Operations_Expenses_New With {.Receiver = "NEW"}
        Forms.Frm_Login.T_USER.Text = "OTHER"
        Try
            Ui.Run(Sub() other.Show())
        Finally
            Forms.Frm_Login.T_USER.Text = user
        End Try
        Assert.Equal(CInt(eid) + 1, CInt(other.T_E_ID.Text))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Expenses where E_ID=@p0", eid)))
        CloseForm(other)
        CloseForm(f)
    End Sub

    <Fact>
    Public Sub G9_DeleteExpense_AsksFirst_ThenFlagsItAndGivesTheSupplierBalanceBack()
        Dim supplier = Unique("DXS")
        Dim sid = NewSupplier(supplier, 100D)
        Dim f = NewExpense(supplier)
        Dim eid = f.T_E_ID.Text
        Ui.Run(Sub()
                   f.CB_Expense_Type.Text = "Cleaning"
                   f.T_AMOUNT_USD.Text = "30"
                   f.CB_Settle_Payment.Checked = False
                   f.Button3.PerformClick()
               End Sub)
        Assert.Equal(130D, Num(Db.Scalar("select account_balance from Suppliers where ID=@p0", sid)))

        Ui.Click(Forms.Frm_Main.MI_Delete_Expense)
        Dim d = Forms.Frm_Operation_Delete_Expense
        Ui.Run(Sub()
                   d.T_E_ID.Text = eid
                   d.B_Search_Expense.PerformClick()
               End Sub)
        Assert.Equal(2, d.DG.RowCount)
        Assert.Equal(eid, d.DG(1, 0).Value.ToString())
        Shot("g9_delete_expense")

        ' Answered No: nothing changes.
        Ui.Answers.Enqueue(DialogResult.No)
        ClickRow(d, d.DG, "DG_CellContentClick", 0)
        Assert.Equal("0", Db.Scalar("select delete_flag from Expenses where E_ID=@p0", eid).ToString().Trim())

        ClickRow(d, d.DG, "DG_CellContentClick", 0)
        Assert.Equal("1", Db.Scalar("select delete_flag from Expenses where E_ID=@p0", eid).ToString().Trim())
        Assert.Equal(100D, Num(Db.Scalar("select account_balance from Suppliers where ID=@p0", sid)))
        Assert.Equal(30D, Num(Db.Scalar("select Credit from Supplier_Statement where S_ID=@p0 and Reference='DELETE EXPENSE' and R_ID=@p1", sid, eid)))
        ' The list no longer shows it.
        Assert.Equal(1, d.DG.RowCount)
    End Sub

#End Region

#Region "G10 balance adjustments"

    Private Shared Function OpenAdjustment(type As String) As POS.Frm_Operations_Adjustments_New
        EnsureMainWithDay()
        Ui.Click(Forms.Frm_Main.AdjustmentNewToolStripMenuItem)
        Dim f = Forms.Frm_Operations_Adjustments_New
        Ui.Run(Sub() f.CB_Type.Text = type)
        Return f
    End Function

    Private Shared Function SaveAdjustment(f As POS.Frm_Operations_Adjustments_New, debit As Boolean, amount As String, reason As String) As List(Of String)
        Return Ui.Run(Sub()
                          If debit Then f.RB_DR.Checked = True Else f.RB_CR.Checked = True
                          f.T_Amount.Text = amount
                          f.T_Reason.Text = reason
                          f.B_Save_Close.PerformClick()
                      End Sub)
    End Function

    <Fact>
    Public Sub G10_Adjustments_ForAClient_AnAccount_AndABankAccount()
        Dim client = Unique("ADC")
        Dim cid = NewClient(client, 10D)
        Dim supplier = Unique("ADS")
        Dim sid = NewSupplier(supplier, 300D)
        Dim bank = Unique("ADB")
        Exec("insert into Setup_Accounts (Account,Balance,Delete_Flag) values (@p0,1000,'0')", bank)
        Dim bid = Db.Scalar("select max(ID) from Setup_Accounts where Account=@p0", bank).ToString()

        ' Client, debit: the balance grows.
        Dim f = OpenAdjustment("Client")
        Dim shown = Ui.Click(f.B_Save_Close)
        Assert.Contains("Debit Or Credit Type should be selected", shown)
        shown = SaveAdjustment(f, True, "12.5", "Opening balance")
        Assert.Contains("Client is mandatory", shown)
        Ui.Click(f.BP_Load)
        PickInLookUp(client)
        Assert.Equal(client, f.T_Name.Text)
        Shot("g10_adjustment")
        shown = SaveAdjustment(f, True, "12.5", "Opening balance")
        Assert.Contains("Adjustment Saved Successfully", shown)
        Assert.Equal(22.5D, Num(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))
        Assert.Equal(12.5D, Num(Db.Scalar("select Debit from Client_Statement where C_ID=@p0 and Reference='Adjustment'", cid)))
        Assert.Equal(12.5D, Num(Db.Scalar("select Debit from Adjustments where Ref='Client' and Ref_Id=@p0", cid)))

        ' Account, credit: the supplier balance grows.
        f = OpenAdjustment("Account")
        Ui.Click(f.BP_Load)
        PickInLookUp(supplier)
        shown = SaveAdjustment(f, False, "45", "Missing invoice")
        Assert.Contains("Adjustment Saved Successfully", shown)
        Assert.Equal(345D, Num(Db.Scalar("select account_balance from Suppliers where ID=@p0", sid)))
        Assert.Equal(45D, Num(Db.Scalar("select Credit from Supplier_Statement where S_ID=@p0 and Reference='Adjustment'", sid)))
        Assert.Equal(45D, Num(Db.Scalar("select Credit from Adjustments where Ref='Account' and Ref_Id=@p0", sid)))

        ' Bank account, credit: picked in Frm_Lookup_Bank_Account; the balance falls, with a bank history line.
        f = OpenAdjustment("Bank Account")
        Ui.Click(f.BP_Load)
        Dim lk = Forms.Frm_Lookup_Bank_Account
        Assert.True(lk.Visible)
        Ui.Click(lk.BP_Button2)
        ClickRow(lk, lk.DG, "DG_CellContentClick", RowOf(lk.DG, 2, bank))
        Assert.False(lk.Visible)
        Assert.Equal(bid, f.Ref_ID)
        shown = SaveAdjustment(f, False, "250", "Bank charges")
        Assert.Contains("Adjustment Saved Successfully", shown)
        Assert.Equal(750D, Num(Db.Scalar("select Balance from Setup_Accounts where ID=@p0", bid)))
        Dim h = Db.Query("select Credit,Balance_Before,Balance_After,Reference from Bank_History where A_ID=@p0", bid)
        Assert.Equal(1, h.Rows.Count)
        Assert.Equal(250D, Num(h.Rows(0)(0)))
        Assert.Equal(750D, Num(h.Rows(0)(2)))
    End Sub

#End Region

#Region "G11 cancel a receipt or payment voucher"

    <Fact>
    Public Sub G11_CancelReceiptVoucherLine_AndPaymentVoucherLine_ReverseTheirBookings()
        ' A receipt voucher of 70 cash from a client, and a payment voucher of 90 cash to a supplier.
        Dim client = Unique("CRV")
        Dim cid = NewClient(client, 100D)
        Dim v = OpenReceiptVoucher(client)
        Dim receipt = v.T_Receipt_Number.Text
        AddPayment(v, "70")
        v.CB_Print_Voucher.Checked = False
        Ui.Click(v.B_Save_Close)
        Assert.Equal(30D, Num(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))
        Dim supplier = Unique("CPV")
        Dim sid = NewSupplier(supplier, 400D)
        Dim p = OpenPaymentVoucher(supplier)
        Dim pv = p.T_Receipt_Number.Text
        AddSupplierPayment(p, "90", p.RB_Cashier)
        p.CB_Print_Voucher.Checked = False
        Ui.Click(p.B_Save_Close)
        Assert.Equal(310D, Num(Db.Scalar("select account_balance from Suppliers where ID=@p0", sid)))
        Dim cash = Num(Db.Scalar("select top 1 Cashier_Cash from funds order by ID desc"))

        Ui.Click(Forms.Frm_Main.MI_Operations_Adjustment_CancelRVPV)
        Dim f = Forms.Frm_Operations_Adjustment_RV_PV
        Ui.Run(Sub()
                   f.RB_C_RV.Checked = True
                   f.T_Name.Text = client
                   f.B_Search.PerformClick()
               End Sub)
        Assert.Equal(2, f.DG.RowCount)
        Shot("g11_cancel_rv")
        ' Answered No: nothing changes.
        Ui.Answers.Enqueue(DialogResult.No)
        ClickRow(f, f.DG, "DG_CellContentClick", 0)
        Assert.Equal(30D, Num(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))

        Dim shown = Ui.Run(Sub() ClickRow(f, f.DG, "DG_CellContentClick", 0))
        Assert.Contains("Adjusted Successfully", shown)
        Assert.Equal("1", Db.Scalar("select Cancel_flag from Payment_Details where Receipt_Number=@p0", receipt).ToString().Trim())
        Assert.Equal(100D, Num(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))
        Assert.Equal(70D, Num(Db.Scalar("select Debit from Client_Statement where C_ID=@p0 and Reference='Return RV'", cid)))
        Assert.Equal(cash - 70D, Num(Db.Scalar("select top 1 Cashier_Cash from funds order by ID desc")))
        Assert.Equal(1, f.DG.RowCount)

        Ui.Run(Sub()
                   f.RB_Ex_PV.Checked = True
                   f.T_Name.Text = supplier
                   f.B_Search.PerformClick()
               End Sub)
        Assert.Equal(2, f.DG.RowCount)
        shown = Ui.Run(Sub() ClickRow(f, f.DG, "DG_CellContentClick", 0))
        Assert.Contains("Adjusted Successfully", shown)
        Assert.Equal("1", Db.Scalar("select Cancel_flag from Supplier_Payment_Details where Receipt_Number=@p0", pv).ToString().Trim())
        Assert.Equal(400D, Num(Db.Scalar("select account_balance from Suppliers where ID=@p0", sid)))
        Assert.Equal(90D, Num(Db.Scalar("select Credit from Supplier_Statement where S_ID=@p0 and Reference='Return PV'", sid)))
        Assert.Equal(cash + 20D, Num(Db.Scalar("select top 1 Cashier_Cash from funds order by ID desc")))
    End Sub

#End Region

#Region "G12 funds management"

    Private Shared Function Funds() As DataRow
        Return Db.Query("select top 1 Safe_Cash,Cashier_Cash,Safe_Cheques,Cashier_Cheques from funds order by ID desc").Rows(0)
    End Function

    <Fact>
    Public Sub G12_Funds_TransferCashierToSafe_AdjustTheSafe_AndMoveCashToABankAccount()
        Dim bank = Unique("FNB")
        Exec("insert into Setup_Accounts (Account,Balance,Delete_Flag) values (@p0,500,'0')", bank)
        Dim bid = Db.Scalar("select max(ID) from Setup_Accounts where Account=@p0", bank).ToString()
        EnsureMainWithDay()
        Dim before = Funds()
        Ui.Click(Forms.Frm_Main.MI_Setup_Funds)
        Dim f = Forms.Frm_Setup_Funds
        Assert.True(f.Visible)
        Assert.Equal(Num(before(0)), CDec(f.T_Safe_Cash_Balance.Text))
        Assert.Equal(Num(before(1)), CDec(f.T_Cashier_Balance_USD.Text))
        Shot("g12_funds")

        ' Transfer: an option is mandatory; then 25 cash from the cashier to the safe.
        Ui.Click(f.BP_Button2)
        Assert.True(f.B_Transfer.Visible)
        Dim shown = Ui.Run(Sub()
                               f.T_Transfer_Amount.Text = "25"
                               f.B_Transfer.PerformClick()
                           End Sub)
        Assert.Contains("Transfer Option is mandatory", shown)
        shown = Ui.Run(Sub()
                           f.RB_Cashier_Safe_Cash.Checked = True
                           f.T_Transfer_Amount.Text = "25"
                           f.T_Notes_Transfer.Text = "Evening drop"
                           f.B_Transfer.PerformClick()
                       End Sub)
        Assert.Contains("Amount Successfully transferred", shown)
        Dim now1 = Funds()
        Assert.Equal(Num(before(1)) - 25D, Num(now1(1)))
        Assert.Equal(Num(before(0)) + 25D, Num(now1(0)))
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Fund_Statement where Action='Transfer Cashier to Safe' and Notes='Evening drop'")))
        Ui.Click(f.BP_Back)

        ' Adjustment: a note is mandatory; then 100 cash added to the safe.
        Ui.Click(f.BP_B3)
        shown = Ui.Run(Sub()
                           f.RB_DR_CASH.Checked = True
                           f.T_Adjustment_Amount.Text = "100"
                           f.T_Notes_Adjustment.Text = ""
                           f.Button9.PerformClick()
                       End Sub)
        Assert.Contains("Adjustment Note is mandatory", shown)
        shown = Ui.Run(Sub()
                           f.T_Notes_Adjustment.Text = "Owner deposit"
                           f.Button9.PerformClick()
                       End Sub)
        Assert.Contains("Amount Successfully Adjusted", shown)
        Dim now2 = Funds()
        Assert.Equal(Num(now1(0)) + 100D, Num(now2(0)))
        Assert.Equal(Num(now1(1)), Num(now2(1)))
        Ui.Click(f.BP_)

        ' Cash to a bank account, from the safe.
        Ui.Click(f.BP_B2)
        Assert.Contains(bank, f.CB_Account.Items.Cast(Of Object).Select(Function(o) o.ToString()))
        shown = Ui.Run(Sub()
                           f.CB_Account.SelectedItem = bank
                           f.RB_CA_Safe.Checked = True
                           f.T_CA_Transfer_Amount.Text = "50"
                           f.T_CA_Transfer_Notes.Text = "Bank deposit"
                           f.Button10.PerformClick()
                       End Sub)
        Assert.Contains("Amount Successfully transferred", shown)
        Assert.Equal(550D, Num(Db.Scalar("select Balance from Setup_Accounts where ID=@p0", bid)))
        Assert.Equal(50D, Num(Db.Scalar("select Debit from Bank_History where A_ID=@p0 and Reference='Transfer Cash'", bid)))
        Assert.Equal(Num(now2(0)) - 50D, Num(Funds()(0)))
        Ui.Run(Sub() f.Button5.PerformClick())
    End Sub

#End Region

#Region "Amount in words (ToWord / CurrencyInfo) on vouchers"

    <Fact>
    Public Sub AmountInWords_Units_Teens_Scales_Cents_AndTheCurrency()
        Dim usd = New POS.CurrencyInfo(POS.CurrencyInfo.Currencies.USD)
        Dim lbp = New POS.CurrencyInfo(POS.CurrencyInfo.Currencies.LBP)
        Assert.Equal("One US Dollar", New POS.ToWord(1D, usd).ConvertToEnglish())
        Assert.Equal("Zero US Dollars and One Cent", New POS.ToWord(0.01D, usd).ConvertToEnglish())
        Assert.Equal("Nineteen US Dollars and Ninety-Nine Cents", New POS.ToWord(19.99D, usd).ConvertToEnglish())
        Assert.Equal("One Thousand Two Hundred Thirty-Four US Dollars and Fifty-Six Cents", New POS.ToWord(1234.56D, usd).ConvertToEnglish())
        Assert.Equal("One Million Five Hundred Thousand Lebanese Pounds", New POS.ToWord(1500000D, lbp).ConvertToEnglish())
        Assert.Equal("Two Hundred Five US Dollars", New POS.ToWord(205.004D, usd).ConvertToEnglish())
    End Sub

#End Region

End Class
