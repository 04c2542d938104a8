' Part G: the business day (start / end of day), client receipt vouchers and their re-print, client and
' account payment vouchers and their re-print, supplier credit notes, expenses (new / delete), balance
' adjustments, cancelling a receipt or payment voucher, funds management, and the amount in words.
Imports System.Data.SqlClient
Imports System.Reflection

Public Class PartGTests

#Region "Master data and helpers"

    Private Shared Sub Exec(sql As String, ParamArray values() As Object)
        Using con As New SqlConnection(Db.ConnectionString), cmd As New SqlCommand(sql, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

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

    ''' <summary>Calls a form's own (private) event handler, as the control's event would.</summary>
    Private Shared Sub Raise(form As Object, handler As String, ParamArray args() As Object)
        Dim m = form.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance)
        m.Invoke(form, args)
    End Sub

    ''' <summary>Picks a client / account in the shared lookup (Frm_LookUp) by name, as the user does.</summary>
    Private Shared Sub PickInLookUp(name As String)
        Ui.Run(Sub()
                   Forms.Frm_LookUp.T_LookUp.Text = name
                   Forms.Frm_LookUp.B_Search.PerformClick()
               End Sub)
        If Not Forms.Frm_LookUp.Visible OrElse Forms.Frm_LookUp.DG.RowCount < 2 Then Return
        Ui.Run(Sub()
                   Dim dg = Forms.Frm_LookUp.DG
                   dg.CurrentCell = dg(1, 0)
                   dg.Rows(0).Selected = True
                   Raise(Forms.Frm_LookUp, "DataGridView1_CellContentClick", dg, New DataGridViewCellEventArgs(0, 0))
               End Sub)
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

        ' Closed and settled: the day and its shift end, and the next Start Day numbers a new day.
        Exec("update Order_Main set O_Status='1',Payment_Flag='1' where operation_day=@p0 and Operation_Day_Order_ID=@p1", Today, orderId)
        eod.CB_Send_SMS.Checked = False
        shown = Ui.Click(eod.B_End_Day)
        Assert.Contains("END OF DAY Successfully Done!", shown)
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
        shown = Ui.Click(p.B_Save_Close)
        Assert.Equal(client, Db.Scalar("select Client_Name from Z_Receipt where Invoice_Id=@p0", receipt).ToString())
        Assert.True(Forms.Frm_Print_Receipt.Visible)
        Shot("g3_reprint")
        Ui.Run(Sub() Forms.Frm_Print_Receipt.Close())
        ' Printing again books nothing twice.
        Assert.Equal(49.5D, Num(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Client_Statement where C_ID=@p0 and R_ID=@p1", cid, receipt)))
    End Sub

    <Fact>
    Public Sub G2_ReceiptVoucher_ClosedUnsaved_GivesTheEntriesBack()
        Dim client = Unique("RVX")
        Dim cid = NewClient(client, 80D)
        Dim v = OpenReceiptVoucher(client)
        Dim receipt = v.T_Receipt_Number.Text
        AddPayment(v, "25")
        Assert.Equal(55D, Num(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))
        Ui.Run(Sub() v.B_CLOSE.PerformClick())
        Assert.Equal(80D, Num(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Payment_Details where Receipt_Number=@p0", receipt)))
    End Sub

#End Region

#Region "G4 client payment voucher"

    <Fact>
    Public Sub G4_ClientPaymentVoucher_PaysTheClient_FromTheCashier()
        Dim client = Unique("PVC")
        Dim cid = NewClient(client, -60D)
        EnsureMainWithDay()
        Ui.Click(Forms.Frm_Main.ClientPVToolStripMenuItem)
        PickInLookUp(client)
        Dim v = Forms.Frm_Account_Client_Payment_Voucher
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
        shown = Ui.Click(p.B_Save_Close)
        Assert.False(p.Visible)
        Assert.Equal(supplier, Db.Scalar("select Client_Name from Z_Receipt where Invoice_Id=@p0", pv).ToString())
        Assert.True(Forms.Frm_Print_Payment_Voucher.Visible)
        Shot("g6_reprint")
        Ui.Run(Sub() Forms.Frm_Print_Payment_Voucher.Close())
        Assert.Equal(350D, Num(Db.Scalar("select account_balance from Suppliers where ID=@p0", sid)))
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Supplier_Payment_Details where Receipt_Number=@p0", pv)))
    End Sub

#End Region

End Class
