' Part C: quotations (new, close/print/e-mail/SMS, management, re-print, move to order) and
' consignment orders (new, close and print A4, management, re-print, sell/return/transfer).
Imports System.Data.SqlClient
Imports System.Reflection

Public Class PartCTests

#Region "Master data and helpers"

    Private Shared Function NewClient(name As String, mobile As String, email As String) As Decimal
        Exec("insert into Clients (Name,Mobile,Email,address,MOF,Room,Remarks,Code,Fidelity_Discount,Account_Balance,Sessions,Delete_Flag) values (@p0,@p1,@p2,'Beirut','','','',@p0,'0',0,0,'0')", name, mobile, email)
        Return CDec(Db.Scalar("select max(ID) from Clients where Name=@p0", name))
    End Function

    Private Shared Function NewStock(barcode As String, description As String, price As Decimal, qty As Decimal, Optional category As String = "GEN") As Decimal
        Exec("insert into Stock (Barcode,Description,Category,QTY,Selling_Price_USd,Selling_Price_LBP,Selling_Price_EUR,Cost_Price_USD,Cost_Price_LBP,Cost_Price_EUR,Cost_Price_Additional,delete_Flag,Entry_Date,Warehouse) values (@p0,@p1,@p5,@p3,@p2,0,0,@p4,0,0,0,'0',GETDATE(),@p6)", barcode, description, price, qty, price / 2, category, Configuration.ConfigurationManager.AppSettings.Get("Default Warehouse"))
        Return CDec(Db.Scalar("select max(id) from Stock where Barcode=@p0", barcode))
    End Function

    Private Shared Sub EnsureMain()
        If Not Forms.Frm_Main.Visible Then Ui.OpenMain()
    End Sub

    Private Shared Sub ClickRow(form As Object, dg As DataGridView, handler As String, row As Integer)
        Ui.Run(Sub()
                   dg.CurrentCell = dg(If(dg.Columns(0).Visible, 0, 1), row)
                   dg.Rows(row).Selected = True
                   Raise(form, handler, dg, New DataGridViewCellEventArgs(0, row))
               End Sub)
    End Sub

    ''' <summary>The grid row whose column col shows text (the lookups list other tests' orders too).</summary>
    Private Shared Function RowOf(dg As DataGridView, col As Integer, text As String) As Integer
        For r = 0 To dg.RowCount - 2
            If dg(col, r).Value.ToString = text Then Return r
        Next
        Throw New Xunit.Sdk.XunitException("no row shows " & text)
    End Function

    ''' <summary>Drops the sales screen a test opened, so the next test finds no open sales order.</summary>
    Private Shared Sub DropSalesScreen()
        Exec("delete from Order_Buffer where Counter=@p0", Forms.Frm_Main.Counter & "")
        Ui.Run(Sub() Forms.Frm_Operations_New = Nothing)
    End Sub

#End Region

#Region "C1 new quotation"

    ' Opens Operations > Quotation > New Quotation, picks the client and scans each barcode.
    Private Shared Function NewQuotation(client As String, ParamArray barcodes() As String) As POS.Frm_Operations_Quotation_New
        EnsureMain()
        ' A screen an earlier failed test left open would be reused by Show; start afresh.
        Ui.Run(Sub() Forms.Frm_Operations_Quotation_New = Nothing)
        Ui.Click(Forms.Frm_Main.MI_Quotation_New)
        Dim q = Forms.Frm_Operations_Quotation_New
        Ui.Click(q.BP_Load_Supplier)
        PickInLookUp(client)
        For Each b In barcodes
            Ui.Run(Sub()
                       q.T_Barcode.Text = b
                       q.B_Search.PerformClick()
                   End Sub)
        Next
        Return q
    End Function

    <Fact>
    Public Sub C1_NewQuotation_IsSavedClosedAndPrinted()
        Dim client = Unique("QC")
        Dim mobile = "03" & DateTime.Now.ToString("ffffff")
        Dim cid = NewClient(client, mobile, "")
        Dim b1 = Unique("QB1"), b2 = Unique("QB2")
        NewStock(b1, "Quoted lamp", 40D, 5D)
        NewStock(b2, "Quoted chair", 25D, 7D)

        Dim q = NewQuotation(client, b1, b2)
        Ui.Screenshot("/tmp/partc/c1_new.png")
        Dim oid = q.O_ID
        Dim day = q.Operation_Day
        Assert.Equal(2, q.DG_Details.RowCount - 1)
        Assert.Equal("65", q.T_Total.Text)

        Ui.Click(q.B_Close_Order)
        Dim close = Forms.Frm_Operation_Close_Quotation_Order
        Assert.True(close.Visible)
        Assert.Equal("65", close.T_S_Total.Text)
        Ui.Screenshot("/tmp/partc/c1_close.png")
        Ui.Click(close.B_Save_And_Close)
        Ui.Screenshot("/tmp/partc/c1_print.png")

        Dim main = Db.Query("select O_Status,I_ID,Total,C_ID,Subtotal from Quotation_Main where O_ID=@p0 and C_ID=@p1", CDec(oid), cid)
        Assert.Equal(1, main.Rows.Count)
        Assert.Equal("1", main.Rows(0)("O_Status").ToString().Trim())
        Assert.NotEqual(0D, CDec(main.Rows(0)("I_ID")))
        Assert.Equal(65D, CDec(main.Rows(0)("Total")))
        Dim lines = Db.Query("select Description,qty,Final_Price from Quotation_Details where O_ID=@p0 and Operation_Day=@p1 and delete_flag='0' order by ID", CDec(oid), day)
        Assert.Equal(2, lines.Rows.Count)
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Z_Receipt where Client=@p0", client)))
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Z_Receipt_Details")))
        ' Send SMS Auto: the client's 03 number is sent as 9613... with the total in the text.
        Dim sms = Db.Query("select SMS_Body from Bulk_SMS_Details where Mobile_Number=@p0", "9613" & mobile.Substring(2))
        Assert.Equal(1, sms.Rows.Count)
        Assert.Contains("Your quotation total: 65", sms.Rows(0)(0).ToString)
        Forms.Frm_Print_Quotation_Email.Close()
    End Sub


    ' A quotation opened with an appointment takes each service with the room the appointment booked.
    <Fact>
    Public Sub C1_Quotation_FromAnAppointment_KeepsTheServicesRoom()
        Dim client = Unique("QA")
        Dim cid = NewClient(client, "71123459", "")
        Dim room = Unique("QR"), service = Unique("QS")
        Exec("insert into Setup_Rooms (Room,Reservations,delete_flag) values (@p0,1,'0')", room)
        Dim rid = CDec(Db.Scalar("select max(ID) from Setup_Rooms where Room=@p0", room))
        Exec("insert into Setup_Description (Description,Duration,Price,Category,delete_flag) values (@p0,'30',20,'GEN','0')", service)
        Dim sid = CDec(Db.Scalar("select max(ID) from Setup_Description where Description=@p0", service))
        Dim aid = CDec(Db.Scalar("select isnull(max(A_ID),0)+1 from Appointment_Details"))
        Exec("insert into Appointment_Details (A_ID,App_Date,Service_Id,Room_ID,Therapist_ID,C_ID,delete_flag) values (@p0,GETDATE(),@p1,@p2,0,@p3,'0')", aid, sid, rid, cid)
        Try
            Dim q = NewQuotation(client)
            Ui.Run(Sub()
                       q.A_ID = aid.ToString
                       q.Receiver_Appt = "One"
                       q.Check_Appointment_Details()
                   End Sub)
            Assert.Equal(rid, CDec(Db.Scalar("select Room_ID from Quotation_Details where Description=@p0", service)))
        Finally
            ' The line has no Appointment row: the next appointment booked takes this A_ID.
            Exec("delete from Appointment_Details where A_ID=@p0", aid)
        End Try
    End Sub

    ' Closes the quotation screen's order and saves it on the closing screen; returns the I_ID.
    Private Shared Function CloseAndSaveQuotation(q As POS.Frm_Operations_Quotation_New, Optional email As Boolean = False) As Decimal
        Dim oid = CDec(q.O_ID), odate = CDate(q.Entry_date)
        If email Then q.CB_Send_Email.Checked = True
        Ui.Click(q.B_Close_Order)
        Ui.Click(Forms.Frm_Operation_Close_Quotation_Order.B_Save_And_Close)
        Return CDec(Db.Scalar("select I_ID from Quotation_Main where O_ID=@p0 and O_Date=@p1", oid, odate))
    End Function

    ' Needs the SMTP server that scripts/stand-ins.sh starts (App.config "SMTP Port", Maildir /tmp/pos/mail).
    <Fact>
    Public Sub C1_Quotation_IsSentByEmailAsPdf()
        Dim client = Unique("QE")
        Dim address = client.ToLower() & "@example.com"
        NewClient(client, "70111222", address)
        Dim b1 = Unique("QEB")
        NewStock(b1, "Mailed table", 80D, 3D)
        Dim q = NewQuotation(client, b1)
        Dim oid = q.O_ID
        CloseAndSaveQuotation(q, email:=True)

        Dim pdf = Forms.Frm_Print_Quotation_Email.file_name_dir
        Assert.Contains("QT" & oid & "_", pdf)
        Assert.True(IO.File.Exists(pdf.Replace("\", "/")) OrElse IO.File.Exists(pdf))
        Dim mail As String = Nothing
        For i = 1 To 50
            mail = IO.Directory.GetFiles("/tmp/pos/mail/new").Select(Function(f) IO.File.ReadAllText(f)).FirstOrDefault(Function(t) t.Contains(address))
            If mail IsNot Nothing Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.NotNull(mail)
        Assert.Contains("Quotation " & oid, mail)
        Assert.Contains(".pdf", mail)
        ' The viewer shows the report that was filled and exported.
        Assert.Contains(ViewerRows(Forms.Frm_Print_Quotation_Email.CrystalReportViewer1), Function(r) r.Contains("Mailed table"))
        Forms.Frm_Print_Quotation_Email.Close()
    End Sub

#End Region

#Region "C2-C4 quotation management, re-print, move to order"

    <Fact>
    Public Sub C2_OpenQuotation_IsReopenedFromManagementAndClosed()
        Dim client = Unique("QM")
        Dim cid = NewClient(client, "70222333", "")
        Dim b1 = Unique("QMA"), b2 = Unique("QMB"), b3 = Unique("QMC")
        NewStock(b1, "Desk", 120D, 3D)
        NewStock(b2, "Shelf", 35D, 3D)
        NewStock(b3, "Stool", 15D, 3D)
        Dim q = NewQuotation(client, b1, b2)
        Dim oid = CDec(q.O_ID), odate = CDate(q.Entry_date)
        Ui.Click(q.B_CLOSE)
        Assert.False(q.Visible)
        Assert.Equal("0", Db.Scalar("select O_Status from Quotation_Main where O_ID=@p0 and O_Date=@p1 and C_ID=@p2", oid, odate, cid).ToString.Trim)

        Ui.Click(Forms.Frm_Main.MI_Quotation_Management)
        Dim lk = Forms.Frm_LookUp_Quotations
        Ui.Screenshot("/tmp/partc/c2_management.png")
        ClickRow(lk, lk.DG_Open_Orders, "DG_Open_Orders_CellContentClick", RowOf(lk.DG_Open_Orders, 3, client))
        q = Forms.Frm_Operations_Quotation_New
        Assert.True(q.Visible)
        Assert.Equal(2, q.DG_Details.RowCount - 1)
        Assert.Equal("155", q.T_Total.Text)
        Ui.Run(Sub()
                   q.T_Barcode.Text = b3
                   q.B_Search.PerformClick()
               End Sub)
        Ui.Screenshot("/tmp/partc/c2_reopened.png")
        Assert.Equal("170", q.T_Total.Text)
        Dim iid = CloseAndSaveQuotation(q)
        Assert.NotEqual(0D, iid)
        Dim m = Db.Query("select O_Status,Total from Quotation_Main where O_ID=@p0 and O_Date=@p1", oid, odate)
        Assert.Equal(1, m.Rows.Count)
        Assert.Equal("1", m.Rows(0)(0).ToString.Trim)
        Assert.Equal(170D, CDec(m.Rows(0)(1)))
        Assert.Equal(3, CInt(Db.Scalar("select count(*) from Quotation_Details where O_ID=@p0 and O_Date=@p1 and delete_flag='0'", oid, odate)))
        Forms.Frm_Print_Quotation_Email.Close()
    End Sub

    <Fact>
    Public Sub C3_Quotation_IsReprintedWithoutChangingIt()
        Dim client = Unique("QR")
        NewClient(client, "70333444", "")
        Dim b1 = Unique("QRA"), b2 = Unique("QRB")
        NewStock(b1, "Lamp shade", 22D, 3D)
        NewStock(b2, "Bulb", 3D, 30D)
        Dim q = NewQuotation(client, b1, b2)
        Dim iid = CloseAndSaveQuotation(q)
        Forms.Frm_Print_Quotation_Email.Close()
        Exec("truncate table Z_Receipt")

        Ui.Click(Forms.Frm_Main.MI_Quotation_Reprint)
        Dim lk = Forms.Frm_Lookup_Reprint_Quotations
        Ui.Run(Sub()
                   lk.T_Invoice_Number.Text = iid.ToString
                   lk.B_Search.PerformClick()
               End Sub)
        Ui.Screenshot("/tmp/partc/c3_lookup.png")
        Assert.Equal(2, lk.DG.RowCount)
        ClickRow(lk, lk.DG, "DG_CellContentClick", 0)
        Dim close = Forms.Frm_Operation_Close_Quotation_Order
        Assert.True(close.Visible)
        Assert.Equal("RePrint Quotation", close.B_Save_And_Close.Text)
        Assert.Equal("25", close.T_Total.Text.Replace(".00", ""))
        Assert.False(close.T_Total.Enabled)
        Ui.Screenshot("/tmp/partc/c3_reprint.png")
        Ui.Click(close.B_Save_And_Close)
        Assert.False(close.Visible)
        Dim r = Db.Query("select Client,I_ID,Total from Z_Receipt")
        Assert.Equal(1, r.Rows.Count)
        Assert.Equal(client, r.Rows(0)("Client"))
        Assert.Equal(iid, CDec(r.Rows(0)("I_ID")))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Quotation_Main where I_ID=@p0", iid)))
        Forms.Frm_Print_Quotation_Email.Close()
    End Sub

    <Fact>
    Public Sub C3_Quotation_WithATypedTotal_IsReprintedWithItsStoredTotal()
        Dim client = Unique("QT")
        NewClient(client, "70333555", "")
        Dim b1 = Unique("QTA")
        NewStock(b1, "Armchair", 700D, 3D)
        Dim q = NewQuotation(client, b1)
        Dim oid = CDec(q.O_ID), odate = CDate(q.Entry_date)
        Ui.Click(q.B_Close_Order)
        Dim close = Forms.Frm_Operation_Close_Quotation_Order
        ' A total typed by hand: 500 of 700 is a discount of 28.57 percent once rounded.
        Ui.Run(Sub()
                   close.T_Total.Text = "500"
                   close.T_Remarks.Text = "Agreed price"
               End Sub)
        Ui.Click(close.B_Save_And_Close)
        Forms.Frm_Print_Quotation_Email.Close()
        Dim m = Db.Query("select I_ID,Total from Quotation_Main where O_ID=@p0 and O_Date=@p1", oid, odate)
        Assert.Equal(500D, CDec(m.Rows(0)("Total")))
        Dim iid = CDec(m.Rows(0)("I_ID"))

        Ui.Click(Forms.Frm_Main.MI_Quotation_Reprint)
        Dim lk = Forms.Frm_Lookup_Reprint_Quotations
        Ui.Run(Sub()
                   lk.T_Invoice_Number.Text = iid.ToString
                   lk.B_Search.PerformClick()
               End Sub)
        ClickRow(lk, lk.DG, "DG_CellContentClick", 0)
        close = Forms.Frm_Operation_Close_Quotation_Order
        Assert.True(close.Visible)
        ' The stored total, not one recomputed from the rounded percentage (500.01).
        Assert.Equal(500D, CDec(close.T_Total.Text))
        Ui.Click(close.B_Save_And_Close)
        Dim r = Db.Query("select Total,Total_After_Tax,Total_USD,Total_LBP from Z_Receipt").Rows(0)
        Assert.Equal(500D, CDec(r("Total")))
        ' Currency Control Divide: the total is in USD, and LBP is the total at the rate.
        Dim afterTax = CDec(r("Total_After_Tax"))
        Assert.Equal(afterTax, CDec(r("Total_USD")))
        Assert.Equal(Math.Round(afterTax * CDec(Forms.Frm_Main.LBP_RATE_SELL)), Math.Round(CDec(r("Total_LBP"))))
        Forms.Frm_Print_Quotation_Email.Close()
    End Sub

    <Fact>
    Public Sub C4_Quotation_IsMovedToASalesOrder()
        Dim client = Unique("QO")
        Dim cid = NewClient(client, "70444555", "")
        Dim b1 = Unique("QOA"), b2 = Unique("QOB")
        Dim s1 = NewStock(b1, "Sofa", 500D, 4D)
        Dim s2 = NewStock(b2, "Cushion", 20D, 10D)
        Dim q = NewQuotation(client, b1, b2)
        Dim iid = CloseAndSaveQuotation(q)
        Forms.Frm_Print_Quotation_Email.Close()

        DropSalesScreen()
        Ui.Click(Forms.Frm_Main.MI_Quotation_Move_To_Order)
        Dim lk = Forms.Frm_Lookup_Reprint_Quotations
        Ui.Run(Sub()
                   lk.T_Invoice_Number.Text = iid.ToString
                   lk.B_Search.PerformClick()
               End Sub)
        ClickRow(lk, lk.DG, "DG_CellContentClick", 0)
        Try
            Dim sale = Forms.Frm_Operations_New
            Assert.True(sale.Visible)
            Ui.Screenshot("/tmp/partc/c4_sale.png")
            Dim lines = Db.Query("select Description,Final_Price from Order_Details where O_ID=@p0 and O_Date=@p1 order by ID", CDec(sale.O_ID), CDate(sale.Entry_date))
            Assert.Equal(New String() {"Sofa", "Cushion"}, lines.Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString).ToArray())
            Assert.Equal(3D, CDec(Db.Scalar("select QTY from Stock where id=@p0", s1)))
            Assert.Equal(9D, CDec(Db.Scalar("select QTY from Stock where id=@p0", s2)))
            ' The order is the quote's client's (the lookup hands it over before Show).
            Assert.Equal(cid.ToString, sale.C_ID)
        Finally
            DropSalesScreen()
        End Try
    End Sub

#End Region

#Region "C5-C9 consignment orders"

    ' Operations > Consignment > New Order, the client from the lookup, then each barcode scanned
    ' with its quantity typed on the keypad first (an item goes out on approval at once).
    Private Shared Function NewConsignment(client As String, ParamArray items() As Tuple(Of String, String)) As POS.Frm_Operations_Consignment_Order
        EnsureMain()
        ' A screen an earlier failed test left open would be reused by Show; start afresh.
        Ui.Run(Sub() Forms.Frm_Operations_Consignment_Order = Nothing)
        Ui.Click(Forms.Frm_Main.NewOrderToolStripMenuItem1)
        Dim c = Forms.Frm_Operations_Consignment_Order
        Ui.Click(c.BP_Load_Supplier)
        PickInLookUp(client)
        For Each it In items
            Ui.Run(Sub()
                       c.T_Item_Qty.Text = it.Item2
                       c.T_Barcode.Text = it.Item1
                       c.B_Search.PerformClick()
                   End Sub)
        Next
        Return c
    End Function

    Private Shared Function Item(barcode As String, qty As String) As Tuple(Of String, String)
        Return Tuple.Create(barcode, qty)
    End Function

    ' Close Order on the consignment screen, then Save Order on the closing screen.
    Private Shared Function CloseConsignment(c As POS.Frm_Operations_Consignment_Order) As POS.Frm_Operations_Close_Consignment_Order
        Ui.Click(c.B_Close_Order)
        Dim close = Forms.Frm_Operations_Close_Consignment_Order
        Assert.True(close.Visible)
        Ui.Screenshot("/tmp/partc/c6_close.png")
        Ui.Click(close.B_Save_Order)
        Return close
    End Function

    <Fact>
    Public Sub C5_NewConsignmentOrder_TakesItemsOutOfStock()
        Dim client = Unique("CC")
        NewClient(client, "71123456", "")
        Dim b1 = Unique("CB1"), b2 = Unique("CB2"), b3 = Unique("CB3")
        Dim s1 = NewStock(b1, "Gold ring", 100D, 5D)
        Dim s2 = NewStock(b2, "Silver chain", 30D, 10D)
        NewStock(b3, "Ring sizing", 5D, 50D, "P1")

        Dim c = NewConsignment(client, Item(b1, "1"), Item(b2, "3"))
        Ui.Screenshot("/tmp/partc/c5_new.png")
        Assert.Equal(2, c.DG_Details.RowCount - 1)
        ' A P1 item also goes to the P1 station ticket.
        Ui.Run(Sub()
                   c.T_Barcode.Text = b3
                   c.B_Search.PerformClick()
               End Sub)
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Order_Buffer_P1_C1 where O_ID=@p0 and description='Ring sizing'", CDec(c.O_ID))))
        Assert.True(Forms.Frm_Print_P1_C1.Visible)
        Ui.Screenshot("/tmp/partc/c5_ticket.png")
        Forms.Frm_Print_P1_C1.Close()
        Dim lines = Db.Query("select Description,Qty,Qty_R,Final_Price,Status from Consignment_Order_Details where O_ID=@p0 and O_Date=@p1 and delete_flag='0' order by ID", CDec(c.O_ID), CDate(c.Entry_date))
        Assert.Equal(3, lines.Rows.Count)
        Assert.Equal("Silver chain", lines.Rows(1)("Description"))
        Assert.Equal(3D, CDec(lines.Rows(1)("Qty_R")))
        Assert.Equal(90D, CDec(lines.Rows(1)("Final_Price")))
        Assert.All(lines.Rows.Cast(Of DataRow), Sub(r) Assert.Equal("Pending", r("Status")))
        Assert.Equal(4D, CDec(Db.Scalar("select QTY from Stock where id=@p0", s1)))
        Assert.Equal(7D, CDec(Db.Scalar("select QTY from Stock where id=@p0", s2)))
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Consignment_Order_Buffer where O_ID=@p0 and O_Date=@p1", CDec(c.O_ID), CDate(c.Entry_date))))
        ' Listed here, then 3 sold at another station, then 1 given out from the list: 8 - 3 - 1 left.
        Dim b4 = Unique("CB4")
        Dim s4 = NewStock(b4, b4 & " bead", 10D, 8D)
        NewStock(b4 & "X", b4 & " bead box", 10D, 8D)
        Ui.Run(Sub()
                   c.T_Description.Text = b4
                   c.B_Search.PerformClick()
               End Sub)
        Exec("update Stock set QTY=QTY-3 where id=@p0", s4)
        Ui.Run(Sub() c.T_Item_Qty.Text = "1")
        ClickRow(c, c.DG_Main, "DG_Main_CellContentClick", RowOf(c.DG_Main, 4, b4))
        Assert.Equal(4D, CDec(Db.Scalar("select QTY from Stock where id=@p0", s4)))
        CloseConsignment(c)
        Forms.Frm_Print_Consignment_A4.Close()
    End Sub

    ' Without appointments a P1 item goes to the C2 ticket and a P2 item to the P2 ticket; with no
    ' printer each ticket stays on screen showing this order's line.
    <Fact>
    Public Sub C5_ConsignmentTickets_WithoutAppointments_ShowThisOrdersLines()
        Dim restore = ChangeSettings("Appointment", "False")
        Try
            Dim client = Unique("CT")
            NewClient(client, "71123458", "")
            Dim b1 = Unique("CTA"), b2 = Unique("CTB")
            NewStock(b1, "Clasp fitting", 5D, 50D, "P1")
            NewStock(b2, "Chain repair", 8D, 50D, "P2")
            NewConsignment(client, Item(b1, "1"))
            Assert.True(Forms.Frm_Print_P1_C2.Visible)
            Assert.Contains(ViewerRows(Forms.Frm_Print_P1_C2.CrystalReportViewer1), Function(r) r.Contains("Clasp fitting"))
            Forms.Frm_Print_P1_C2.Close()
            NewConsignment(client, Item(b2, "1"))
            Assert.Contains(ViewerRows(Forms.Frm_Print_P2_C1.CrystalReportViewer1), Function(r) r.Contains("Chain repair"))
            Forms.Frm_Print_P2_C1.Close()
        Finally
            restore()
        End Try
    End Sub

    ' Add Gift Voucher on the consignment screen records a voucher from the consignee to a friend.
    <Fact>
    Public Sub C5_GiftVoucher_FromConsignmentOrder_IsRecorded()
        Dim client = Unique("CG")
        Dim cid = NewClient(client, "71888999", "")
        Dim friendName = Unique("CF")
        Dim fid = NewClient(friendName, "71888990", "")
        Dim b1 = Unique("CGA")
        NewStock(b1, "Engraved plate", 25D, 9D)
        Dim c = NewConsignment(client, Item(b1, "1"))

        Dim reference = Unique("GV")
        Ui.Click(c.B_Add_Voucher)
        Dim v = Forms.Frm_Operations_Gift_Voucher_New
        Assert.True(v.Visible)
        Assert.Equal(client, v.T_Name_From.Text)
        Ui.Click(v.BP_Load_Client_To)
        PickInLookUp(friendName)
        Dim shown As List(Of String)
        Try
            shown = Ui.Run(Sub()
                               v.T_AMOUNT.Text = "50"
                               v.T_REF.Text = reference
                               v.B_CASH.PerformClick()
                           End Sub)
        Finally
            If v.Visible Then Ui.Run(Sub() Forms.Frm_Operations_Gift_Voucher_New = Nothing)
        End Try
        Dim vr = Db.Query("select C_ID_From,C_ID_To,Amount from Vouchers where Reference=@p0", reference)
        Assert.Equal(1, vr.Rows.Count)
        Assert.Equal(cid, CDec(vr.Rows(0)(0)))
        Assert.Equal(fid, CDec(vr.Rows(0)(1)))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Client_Statement where Reference='GIFT VOUCHER' and C_ID=@p0 and Debit=50", cid)))
        Assert.Contains("Gift Voucher Save successfully", shown)
        CloseConsignment(c)
        Forms.Frm_Print_Consignment_A4.Close()
    End Sub

    <Fact>
    Public Sub C6_CloseConsignmentOrder_SavesChargesTheClientAndPrintsA4()
        Dim client = Unique("CK")
        Dim cid = NewClient(client, "71123457", "")
        Dim b1 = Unique("CK1"), b2 = Unique("CK2")
        NewStock(b1, "Pearl earrings", 240D, 4D)
        NewStock(b2, "Bracelet", 55D, 4D)
        Dim c = NewConsignment(client, Item(b1, "2"), Item(b2, "3"))
        Dim oid = CDec(c.O_ID), odate = CDate(c.Entry_date)

        CloseConsignment(c)
        Ui.Screenshot("/tmp/partc/c6_print.png")
        Dim main = Db.Query("select O_Status,I_ID,Total,Total_After_Tax,Payment_Flag,Credit_Flag from Consignment_Order_Main where O_ID=@p0 and O_Date=@p1", oid, odate)
        Assert.Equal(1, main.Rows.Count)
        Assert.Equal("1", main.Rows(0)("O_Status").ToString.Trim)
        Assert.Equal(645D, CDec(main.Rows(0)("Total")))
        Assert.Equal("1", main.Rows(0)("Payment_Flag").ToString.Trim)
        Dim iid = CDec(main.Rows(0)("I_ID"))
        Assert.NotEqual(0D, iid)
        Dim st = Db.Query("select Debit,balance_before,balance_after from Client_Statement where Reference='CONSIGNMENT' and C_ID=@p0 and R_ID=@p1", cid, iid)
        Assert.Equal(1, st.Rows.Count)
        Assert.Equal(CDec(main.Rows(0)("Total_After_Tax")), CDec(st.Rows(0)("Debit")))
        ' The statement line's balance after is the balance before plus the order.
        Assert.Equal(CDec(st.Rows(0)("balance_before")) + CDec(st.Rows(0)("Debit")), CDec(st.Rows(0)("balance_after")))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Z_Receipt where Client=@p0 and I_ID=@p1", client, iid)))
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Z_Receipt_Details")))
        Assert.True(Forms.Frm_Print_Consignment_A4.Visible)
        ' The A4 shows the unit prices (Description|Price), not ten times them.
        Dim a4 = ViewerRows(Forms.Frm_Print_Consignment_A4)
        Assert.Contains(a4, Function(r) r.Contains("|Pearl earrings|240.00|"))
        Assert.Contains(a4, Function(r) r.Contains("|Bracelet|55.00|"))
        Forms.Frm_Print_Consignment_A4.Close()
    End Sub


    <Fact>
    Public Sub C7_OpenConsignmentOrder_IsReopenedFromManagementAndClosed()
        Dim client = Unique("CM")
        NewClient(client, "71222333", "")
        Dim b1 = Unique("CMA"), b2 = Unique("CMB")
        NewStock(b1, "Watch", 200D, 3D)
        NewStock(b2, "Strap", 20D, 5D)
        Dim c = NewConsignment(client, Item(b1, "1"))
        Dim oid = CDec(c.O_ID), odate = CDate(c.Entry_date)
        Ui.Click(c.BP_CLOSE)
        Assert.False(c.Visible)

        Ui.Click(Forms.Frm_Main.OrderManagementToolStripMenuItem)
        Dim lk = Forms.Frm_Lookup_Consignement_Orders
        Ui.Screenshot("/tmp/partc/c7_management.png")
        ClickRow(lk, lk.DG_Open_Orders, "DG_Open_Orders_CellContentClick", RowOf(lk.DG_Open_Orders, 3, client))
        c = Forms.Frm_Operations_Consignment_Order
        Assert.True(c.Visible)
        Assert.Equal(1, c.DG_Details.RowCount - 1)
        Ui.Run(Sub()
                   c.T_Item_Qty.Text = "2"
                   c.T_Barcode.Text = b2
                   c.B_Search.PerformClick()
               End Sub)
        Assert.Equal(2, c.DG_Details.RowCount - 1)
        CloseConsignment(c)
        Dim m = Db.Query("select O_Status,Total from Consignment_Order_Main where O_ID=@p0 and O_Date=@p1", oid, odate)
        Assert.Equal("1", m.Rows(0)(0).ToString.Trim)
        Assert.Equal(240D, CDec(m.Rows(0)(1)))
        Forms.Frm_Print_Consignment_A4.Close()
    End Sub

    <Fact>
    Public Sub C8_ConsignmentOrder_IsReprintedWithoutChargingAgain()
        Dim client = Unique("CR")
        Dim cid = NewClient(client, "71333444", "")
        Dim b1 = Unique("CRA")
        NewStock(b1, "Necklace", 240D, 3D)
        Dim c = NewConsignment(client, Item(b1, "2"))
        CloseConsignment(c)
        Forms.Frm_Print_Consignment_A4.Close()
        Dim iid = CDec(Db.Scalar("select I_ID from Consignment_Order_Main where C_ID=@p0", cid))
        Exec("truncate table Z_Receipt")

        Ui.Click(Forms.Frm_Main.RePrintOrderToolStripMenuItem1)
        Dim lk = Forms.Frm_Lookup_Consignment
        Ui.Run(Sub()
                   lk.T_Invoice_Number.Text = iid.ToString
                   lk.BP_Button1.PerformClick()
               End Sub)
        Ui.Screenshot("/tmp/partc/c8_lookup.png")
        Assert.Equal(2, lk.DG.RowCount)
        ClickRow(lk, lk.DG, "DG_CellContentClick", 0)
        Dim close = Forms.Frm_Operations_Close_Consignment_Order
        Assert.True(close.Visible)
        Assert.Equal("Reprint Order", close.B_Save_Order.Text)
        Ui.Click(close.B_Save_Order)
        Assert.False(close.Visible)
        Assert.True(Forms.Frm_Print_Consignment_A4.Visible)
        Ui.Screenshot("/tmp/partc/c8_print.png")
        Assert.Contains(ViewerRows(Forms.Frm_Print_Consignment_A4), Function(r) r.Contains("|Necklace|240.00|"))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Z_Receipt where Client=@p0 and I_ID=@p1", client, iid)))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Client_Statement where C_ID=@p0", cid)))
        Forms.Frm_Print_Consignment_A4.Close()
    End Sub

    ' Operations > Consignment > Consignment Actions with the consignee picked and its lines loaded.
    Private Shared Function OpenActions(client As String) As POS.Frm_Operations_Consignment_Orders_Actions
        EnsureMain()
        Ui.Run(Sub() Forms.Frm_Operations_Consignment_Orders_Actions = Nothing)
        Ui.Click(Forms.Frm_Main.ConsignmentActionsToolStripMenuItem1)
        Dim a = Forms.Frm_Operations_Consignment_Orders_Actions
        Ui.Click(a.BP_Load_Client)
        PickInLookUp(client)
        Ui.Click(a.B_Load)
        Return a
    End Function

    <Fact>
    Public Sub C9_ConsignmentActions_ReturnToStockAndSellToAnotherClient()
        Dim client = Unique("CA")
        Dim target = Unique("CT")
        NewClient(client, "71444555", "")
        Dim tid = NewClient(target, "71444556", "")
        Dim b1 = Unique("CAA"), b2 = Unique("CAB")
        Dim s1 = NewStock(b1, "Diamond ring", 900D, 5D)
        Dim s2 = NewStock(b2, "Cufflinks", 70D, 6D)
        Dim c = NewConsignment(client, Item(b1, "2"), Item(b2, "4"))
        CloseConsignment(c)
        Forms.Frm_Print_Consignment_A4.Close()
        Assert.Equal(2D, CDec(Db.Scalar("select QTY from Stock where id=@p0", s2)))

        Dim a = OpenActions(client)
        Ui.Screenshot("/tmp/partc/c9_loaded.png")
        Assert.Equal(2, a.DG.RowCount - 1)
        ' Return the ring to stock.
        ClickRow(a, a.DG, "DG_CellContentClick", RowOf(a.DG, 3, b1))
        Assert.True(a.Panel1.Visible)
        Ui.Click(a.B_Return_To_Stock)
        Assert.Equal("Returned", Db.Scalar("select Status from Consignment_Order_Details where Item_ID=@p0", s1))
        Assert.Equal(5D, CDec(Db.Scalar("select QTY from Stock where id=@p0", s1)))
        Assert.Equal(-2D, CDec(Db.Scalar("select Qty from Stock_Trace where Barcode=@p0 and Source='Consignment Return Stock'", b1)))
        Assert.Equal(1, a.DG.RowCount - 1)

        ' Sell one of the four cufflinks to the target client: a sales order opens for that client.
        DropSalesScreen()
        Ui.Click(a.BP_Button5)
        PickInLookUp(target)
        Assert.Equal(tid.ToString, a.TC_ID)
        ClickRow(a, a.DG, "DG_CellContentClick", 0)
        Try
            Ui.Run(Sub()
                       a.T_Item_Qty.Text = "1"
                       a.Button2.PerformClick()
                   End Sub)
            Ui.Screenshot("/tmp/partc/c9_sold.png")
            Dim d = Db.Query("select Status,Qty_R from Consignment_Order_Details where Item_ID=@p0", s2)
            Assert.Equal("Partially Sold", d.Rows(0)(0))
            Assert.Equal(3D, CDec(d.Rows(0)(1)))
            Assert.Equal(-1D, CDec(Db.Scalar("select Qty from Stock_Trace where Barcode=@p0 and Source='Consignment Sell From Stock'", b2)))
            Dim sale = Forms.Frm_Operations_New
            Assert.True(sale.Visible)
            Assert.Equal(tid.ToString, sale.C_ID)
            Assert.Equal(target, sale.T_Client_Name.Text)
            ' The barcode was searched on the sales order, which took the single match.
            Assert.Equal(1, CInt(Db.Scalar("select count(*) from Order_Details where O_ID=@p0 and O_Date=@p1 and Description='Cufflinks'", CDec(sale.O_ID), CDate(sale.Entry_date))) + CInt(Db.Scalar("select count(*) from Order_Buffer where O_ID=@p0 and O_Date=@p1 and Description='Cufflinks'", CDec(sale.O_ID), CDate(sale.Entry_date))))
        Finally
            DropSalesScreen()
        End Try

        ' Return the rest of the consignment in one go.
        Ui.Click(a.Button1)
        Assert.Equal("Returned", Db.Scalar("select Status from Consignment_Order_Details where Item_ID=@p0", s2))
        Assert.Equal(1, a.DG.RowCount)
        a.Close()
    End Sub

    ' Selling all that is left, typed without the decimals the grid shows, marks the line Sold and closes the panel.
    <Fact>
    Public Sub C9_ConsignmentActions_SellingAllThatIsLeft_MarksTheLineSold()
        Dim client = Unique("CW"), target = Unique("CV")
        NewClient(client, "71444557", "")
        NewClient(target, "71444558", "")
        Dim b1 = Unique("CWA")
        Dim s1 = NewStock(b1, "Brooch", 60D, 5D)
        CloseConsignment(NewConsignment(client, Item(b1, "2")))
        Forms.Frm_Print_Consignment_A4.Close()
        Dim a = OpenActions(client)
        DropSalesScreen()
        Ui.Click(a.BP_Button5)
        PickInLookUp(target)
        ClickRow(a, a.DG, "DG_CellContentClick", 0)
        Try
            Ui.Run(Sub()
                       a.T_Item_Qty.Text = "2"
                       a.Button2.PerformClick()
                   End Sub)
            Dim d = Db.Query("select Status,Qty_R from Consignment_Order_Details where Item_ID=@p0", s1)
            Assert.Equal("Sold", d.Rows(0)(0))
            Assert.Equal(0D, CDec(d.Rows(0)(1)))
            Assert.False(a.Panel1.Visible)
        Finally
            DropSalesScreen()
        End Try
        a.Close()
    End Sub

#End Region

#Region "Rules and error paths"

    <Fact>
    Public Sub Quotation_Entry_RefusesNoClientAndEmptyClose_AndDropsEmptyDrafts()
        EnsureMain()
        Dim b1 = Unique("QXA")
        NewPicture(NewStock(b1, "Unquoted vase", 10D, 2D), 36, 24)
        ' A draft left without client by an earlier session is soft-deleted when management opens.
        Exec("insert into Quotation_Main (O_ID,O_Date,O_Status,Total,Counter,Delete_Flag,Operation_Day,Operation_Day_Order_Id,Shift_ID) values (9999,GETDATE(),'0',0,@p0,'0',GETDATE(),0,0)", Forms.Frm_Main.Counter & "")
        Ui.Click(Forms.Frm_Main.MI_Quotation_Management)
        Assert.Equal("1", Db.Scalar("select Delete_Flag from Quotation_Main where O_ID=9999").ToString.Trim)
        Forms.Frm_LookUp_Quotations.Close()

        Ui.Click(Forms.Frm_Main.MI_Quotation_New)
        Dim q = Forms.Frm_Operations_Quotation_New
        Dim oid = CDec(q.O_ID), odate = CDate(q.Entry_date)
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Quotation_Main where O_ID=@p0 and O_Date=@p1", oid, odate)))
        Dim shown = Ui.Run(Sub()
                               q.T_Barcode.Text = b1
                               q.B_Search.PerformClick()
                           End Sub)
        Assert.Contains("Client Selection is Mandatory", shown)
        ' The item found stays listed with its stored picture.
        Assert.Equal(New Drawing.Size(36, 24), Assert.IsAssignableFrom(Of Drawing.Image)(q.DG_Main(1, 0).Value).Size)
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Order_Buffer where O_ID=@p0 and O_Date=@p1", oid, odate)))
        shown = Ui.Click(q.B_Close_Order)
        Assert.Contains("You Can't Close and empty Order", shown)
        Assert.False(Forms.Frm_Operation_Close_Quotation_Order.Visible)
        ' Leaving the screen with no line deletes the header it made.
        Ui.Click(q.B_CLOSE)
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Quotation_Main where O_ID=@p0 and O_Date=@p1", oid, odate)))
    End Sub

    <Fact>
    Public Sub QuotationClose_DiscountNeedsARemark_AndTheScreenStaysUntilSaved()
        Dim client = Unique("QD")
        NewClient(client, "70555666", "")
        Dim b1 = Unique("QDA"), b2 = Unique("QDB")
        NewStock(b1, "Cabinet", 150D, 2D)
        NewStock(b2, "Handle", 50D, 9D)
        Dim q = NewQuotation(client, b1, b2)
        Dim oid = CDec(q.O_ID), odate = CDate(q.Entry_date)
        Ui.Click(q.B_Close_Order)
        Dim close = Forms.Frm_Operation_Close_Quotation_Order
        Assert.Equal("200", close.T_S_Total.Text)

        ' Leaving before saving is refused.
        Dim shown = Ui.Run(Sub() close.Close())
        Assert.Contains("You Need to save the Invoice before you close this page", shown)
        Assert.True(close.Visible)

        ' 10 percent off: the total follows, but without a remark nothing is saved.
        Ui.Run(Sub() close.T_Discount.Text = "10")
        Assert.Equal("180", close.T_Total.Text)
        shown = Ui.Click(close.B_Save_And_Close)
        Assert.Contains("Remark Is Mandatory", shown)
        Assert.True(close.Visible)
        Assert.Equal(0D, CDec(Db.Scalar("select I_ID from Quotation_Main where O_ID=@p0 and O_Date=@p1", oid, odate)))

        ' A total typed by hand gives its percentage: 150 of 200 is 25 percent off.
        Ui.Run(Sub()
                   close.T_Total.Text = "150"
                   close.T_Remarks.Text = "Loyal client"
               End Sub)
        Ui.Click(close.B_Save_And_Close)
        Assert.False(close.Visible)
        Dim m = Db.Query("select Subtotal,Discount,Total,remarks,I_ID,State_Tax,Total_After_Tax from Quotation_Main where O_ID=@p0 and O_Date=@p1", oid, odate)
        Assert.Equal("200", m.Rows(0)("Subtotal").ToString)
        Assert.Equal("25", m.Rows(0)("Discount").ToString)
        Assert.Equal(150D, CDec(m.Rows(0)("Total")))
        Assert.Equal("Loyal client", m.Rows(0)("remarks").ToString)
        Assert.NotEqual(0D, CDec(m.Rows(0)("I_ID")))
        Assert.Equal(150D + CDec(m.Rows(0)("State_Tax")), CDec(m.Rows(0)("Total_After_Tax")))
        Forms.Frm_Print_Quotation_Email.Close()
    End Sub

    ' With "Allow Update" a saved line opens the discount panel: a percentage gives the new price,
    ' a typed price gives the percentage; Delete takes the line off the quotation.
    <Fact>
    Public Sub QuotationLine_DiscountNewPriceAndDelete()
        Dim client = Unique("QL")
        NewClient(client, "70777888", "")
        Dim b1 = Unique("QLA")
        NewStock(b1, "Armchair", 200D, 2D)
        Dim q = NewQuotation(client, b1)
        Dim oid = CDec(q.O_ID), odate = CDate(q.Entry_date)
        ClickRow(q, q.DG_Details, "DG_Details_CellContentClick", 0)
        Assert.True(q.P_Discount.Visible)

        Ui.Run(Sub()
                   q.Check_Stop_Discount = "0"
                   q.T_Item_Discount.Text = "15"
               End Sub)
        Assert.Equal("170", q.T_New_Price.Text)
        Ui.Click(q.B_Set_Price)
        Assert.Equal("170", q.T_Total.Text)
        Dim line = Db.Query("select Item_Discount,Final_Price from Quotation_Details where O_ID=@p0 and O_Date=@p1", oid, odate)
        Assert.Equal(15D, CDec(line.Rows(0)(0)))
        Assert.Equal(170D, CDec(line.Rows(0)(1)))

        ClickRow(q, q.DG_Details, "DG_Details_CellContentClick", 0)
        ' A cleared discount gives back the line's own undiscounted total.
        Ui.Run(Sub()
                   q.Check_Stop_Discount = "0"
                   q.T_Item_Discount.Text = ""
               End Sub)
        Assert.Equal(200D, CDec(q.T_New_Price.Text))
        Ui.Run(Sub()
                   q.Check_Stop_Discount = "1"
                   q.Check_Trigger = "1"
                   q.T_New_Price.Text = "150"
               End Sub)
        Assert.Equal("25", q.T_Item_Discount.Text)
        Ui.Click(q.B_Set_Price)
        Assert.Equal("150", q.T_Total.Text)

        ClickRow(q, q.DG_Details, "DG_Details_CellContentClick", 0)
        Ui.Click(q.B_Delete_Item)
        Assert.Equal("1", Db.Scalar("select delete_flag from Quotation_Details where O_ID=@p0 and O_Date=@p1", oid, odate).ToString.Trim)
        Assert.Equal("0", q.T_Total.Text)
        Ui.Click(q.B_CLOSE)
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Quotation_Main where O_ID=@p0 and O_Date=@p1", oid, odate)))
    End Sub

    <Fact>
    Public Sub Consignment_RefusesMoreThanTheStockAndNoClient()
        EnsureMain()
        Dim client = Unique("CX")
        NewClient(client, "71555666", "")
        Dim b1 = Unique("CXA")
        Dim s1 = NewStock(b1, "Rare brooch", 300D, 2D)
        NewPicture(s1, 40, 30)
        Ui.Click(Forms.Frm_Main.NewOrderToolStripMenuItem1)
        Dim c = Forms.Frm_Operations_Consignment_Order
        Dim shown = Ui.Run(Sub()
                               c.T_Barcode.Text = b1
                               c.B_Search.PerformClick()
                           End Sub)
        Assert.Contains("Client Selection is Mandatory", shown)
        Ui.Click(c.BP_Load_Supplier)
        PickInLookUp(client)
        shown = Ui.Run(Sub()
                           c.T_Item_Qty.Text = "3"
                           c.T_Barcode.Text = b1
                           c.B_Search.PerformClick()
                       End Sub)
        Assert.Contains("There is not enough Qty in the stock", shown)
        ' The item found stays listed with its stored picture.
        Assert.Equal(New Drawing.Size(40, 30), Assert.IsAssignableFrom(Of Drawing.Image)(c.DG_Main(1, 0).Value).Size)
        Assert.Equal(2D, CDec(Db.Scalar("select QTY from Stock where id=@p0", s1)))
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Consignment_Order_Details where Item_ID=@p0", s1)))
        shown = Ui.Click(c.B_Close_Order)
        Assert.Contains("You Can't Close and empty Order", shown)
        Dim oid = CDec(c.O_ID), odate = CDate(c.Entry_date)
        Ui.Click(c.BP_CLOSE)
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Consignment_Order_Main where O_ID=@p0 and O_Date=@p1", oid, odate)))
    End Sub

    <Fact>
    Public Sub ConsignmentActions_RefuseNoClientNoTargetAndTooManyToSell()
        EnsureMain()
        Ui.Run(Sub() Forms.Frm_Operations_Consignment_Orders_Actions = Nothing)
        Ui.Click(Forms.Frm_Main.ConsignmentActionsToolStripMenuItem1)
        Dim shown = Ui.Click(Forms.Frm_Operations_Consignment_Orders_Actions.B_Load)
        Assert.Contains("Client selection is mandatory", shown)
        Forms.Frm_Operations_Consignment_Orders_Actions.Close()

        Dim client = Unique("CZ")
        NewClient(client, "71666777", "")
        Dim target = Unique("CY")
        NewClient(target, "71666778", "")
        Dim b1 = Unique("CZA")
        Dim s1 = NewStock(b1, "Pendant", 80D, 5D)
        Dim c = NewConsignment(client, Item(b1, "2"))
        CloseConsignment(c)
        Forms.Frm_Print_Consignment_A4.Close()

        Dim a = OpenActions(client)
        ClickRow(a, a.DG, "DG_CellContentClick", 0)
        Assert.Equal("2.00", a.T_Item_Qty.Text)
        shown = Ui.Click(a.Button2)
        Assert.Contains("Target Client is mandatory", shown)
        shown = Ui.Click(a.Button3)
        Assert.Contains("Target Client is mandatory", shown)
        Ui.Click(a.BP_Button5)
        PickInLookUp(target)
        Ui.Run(Sub() a.T_Item_Qty.Text = "3")
        shown = Ui.Click(a.Button2)
        Assert.Contains("Qty to sell is > Qty with Consignee is mandatory", shown)
        Dim d = Db.Query("select Status,Qty_R from Consignment_Order_Details where Item_ID=@p0", s1)
        Assert.Equal("Pending", d.Rows(0)(0))
        Assert.Equal(2D, CDec(d.Rows(0)(1)))
        Assert.Equal(3D, CDec(Db.Scalar("select QTY from Stock where id=@p0", s1)))
        a.Close()
    End Sub

    ' Nothing in the program calls the close screens' Insert_Into_Excel; run on
    ' the open consignment closing screen, it writes the order's row to both Excel folders.
    <Fact>
    Public Sub ConsignmentClose_InsertIntoExcel_WritesTheOrderRowToBothFolders()
        Dim client = Unique("CE")
        NewClient(client, "71777888", "")
        Dim b1 = Unique("CEA")
        NewStock(b1, "Tiara", 400D, 2D)
        Dim c = NewConsignment(client, Item(b1, "1"))
        Ui.Click(c.B_Close_Order)
        Dim close = Forms.Frm_Operations_Close_Consignment_Order
        Dim dirs = {"/tmp/pos/excel1/", "/tmp/pos/excel2/"}
        For Each d In dirs
            IO.Directory.CreateDirectory(d)
        Next
        Dim started = DateTime.Now.AddSeconds(-1)
        close.Insert_Into_Excel()
        For Each d In dirs
            Dim f = New IO.DirectoryInfo(d).GetFiles("*.xlsx").Where(Function(x) x.LastWriteTime >= started).OrderBy(Function(x) x.LastWriteTime).LastOrDefault()
            Assert.NotNull(f)
            ' The xlsx is a zip; ZipFile is reached late-bound (the test project does not reference it).
            Dim zipFile = Reflection.Assembly.Load("System.IO.Compression.FileSystem, Version=4.0.0.0, Culture=neutral, PublicKeyToken=b77a5c561934e089").GetType("System.IO.Compression.ZipFile")
            Dim z As Object = zipFile.GetMethod("OpenRead").Invoke(Nothing, New Object() {f.FullName})
            Using r = New IO.StreamReader(CType(z.GetEntry("xl/worksheets/sheet1.xml").Open(), IO.Stream))
                Dim xml = r.ReadToEnd()
                Assert.Contains("Client Name", xml)
                Assert.Contains(client, xml)
                Assert.Contains("400", xml)
            End Using
            z.Dispose()
        Next
        Ui.Click(close.B_Save_Order)
        Forms.Frm_Print_Consignment_A4.Close()
    End Sub

    ' Nothing in the program opens Frm_Operations_Quotation_Order; shown, without appointments a
    ' scanned P2 item is queued in the P2_C2 buffer, which its ticket then reads.
    <Fact>
    Public Sub QuotationOrder_P2Item_WithoutAppointments_IsQueuedForItsTicket()
        Dim restore = ChangeSettings("Appointment", "False")
        Try
            EnsureMain()
            Dim b1 = Unique("QPA")
            NewStock(b1, "Engraving", 12D, 50D, "P2")
            Ui.Run(Sub() Forms.Frm_Operations_Quotation_Order = Nothing)
            Dim q = Forms.Frm_Operations_Quotation_Order
            Ui.Run(Sub() q.Show())
            Ui.Run(Sub()
                       q.T_Barcode.Text = b1
                       q.B_Search.PerformClick()
                   End Sub)
            Assert.Equal(1, CInt(Db.Scalar("select count(*) from Order_Buffer_P2_C2 where description='Engraving'")))
            ' A row from the secondary database whose client is not there leaves the primary database in use.
            Dim restore2 = ChangeSettings("Connectionstring2", Forms.Frm_Main.Connection_String_Cloud, "Automatic Stock Order", "False")
            Try
                Ui.Run(Sub()
                           q.T_Barcode.Text = b1
                           q.B_Search.PerformClick()
                           q.DG_Main(28, 0).Value = "Secondary DB"
                           q.Mobile = "70999000"
                       End Sub)
                ClickRow(q, q.DG_Main, "DG_Main_CellContentClick", 0)
                Assert.Equal(Configuration.ConfigurationManager.AppSettings.Get("Connectionstring"), q.con.ConnectionString)
            Finally
                restore2()
            End Try
            Ui.Run(Sub() q.Close())
        Finally
            restore()
        End Try
    End Sub

#End Region

End Class
