' Part B: sales, order closing and payment, returns, vouchers and repairs, through the program's forms.
Imports System.Data.SqlClient
Imports System.Reflection

Public Class PartBTests
    Implements IDisposable

    ' Mono's DataGridView makes no column for a byte[] field, so with "Images Location" = DB the
    ' stock grid of the sale screen loses Image_DB and every column index after it. These tests run
    ' the shop with images kept as files ("Local"), which keeps the grid's layout whole.
    Private ReadOnly RestoreSettings As Action = ChangeSettings("Images Location", "Local")

    Public Sub Dispose() Implements IDisposable.Dispose
        RestoreSettings()
    End Sub

#Region "Master data (setup screens of other parts) and helpers"

    Private Shared Function NewClient(name As String, Optional discount As String = "0") As Decimal
        Exec("insert into Clients (Name,Mobile,Email,address,Code,Remarks,Fidelity_Discount,Account_Balance,Sessions,Delete_Flag,Room,MOF) values (@p0,'70123456','','','','',@p1,0,0,'0','','')", name, discount)
        Return CDec(Db.Scalar("select max(ID) from Clients where Name=@p0", name))
    End Function

    Private Shared Function NewCategory(name As String, vat As Decimal) As Decimal
        Exec("insert into Setup_Category (Item_Category,VAT,delete_Flag) values (@p0,@p1,'0')", name, vat)
        Return CDec(Db.Scalar("select max(id) from Setup_Category where Item_Category=@p0", name))
    End Function

    Private Shared Function NewStock(barcode As String, description As String, qty As Decimal, price As Decimal, cost As Decimal, Optional ctId As Decimal = 0, Optional uom As String = "pc", Optional qtyPack As Decimal = 1) As Decimal
        Exec("insert into Stock (Barcode,Description,Category,QTY,delete_Flag,Entry_Date,Cost_Price_USD,Cost_Price_LBP,Cost_Price_EUR,Cost_Price_Additional,Selling_Price_USd,Selling_Price_LBP,Selling_Price_EUR,Warehouse,CT_ID,UOM,QTY_PACK,Expiry_Flag,Sale_Discount,General1,General2,General3,General4,Choice,Choice2,Brand) " &
             "values (@p0,@p1,'General',@p2,'0',getdate(),@p3,0,0,0,@p4,0,0,'Main',@p5,@p6,@p7,'0',0,'','','','','','','')",
             barcode, description, qty, cost, price, ctId, uom, qtyPack)
        Return CDec(Db.Scalar("select max(id) from Stock where Barcode=@p0", barcode))
    End Function

    ' Windows an earlier test left open are thrown away, so each test starts from the home screen.
    Private Shared Sub CloseWindows()
        Ui.Run(Sub()
                   For Each w In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Name.StartsWith("Frm_Operation") OrElse x.Name.StartsWith("Frm_Print") OrElse x.Name.ToLower.StartsWith("frm_lookup") OrElse x.Name.StartsWith("Frm_Report") OrElse x.Name.StartsWith("Frm_Account") OrElse x.Name.StartsWith("Frm_Popup")).ToList()
                       w.Dispose()
                   Next
               End Sub)
    End Sub

    Private Shared Sub EnsureMain()
        CloseWindows()
        If Not Forms.Frm_Main.Visible Then Ui.OpenMain()
        ' Sales need an open day: Day > Start Day, as the cashier does first.
        If Not Forms.Frm_Main.P1.Enabled Then Ui.Click(Forms.Frm_Main.MI_Start_Day)
    End Sub

    ' The quick-sale tiles: six services on tile row 1 of the first header page (da_fast_sales row 1, type 1),
    ' as the service mapping screen leaves them. Service 1 prints on the P1 printer, service 2 on P2.
    Private Shared Tiles As Decimal()

    Private Shared Function EnsureTiles() As Decimal()
        If Tiles IsNot Nothing Then Return Tiles
        Dim ids As New List(Of Decimal)
        Dim cats = {"P1", "P2", "Hair", "Hair", "Nails", "Nails"}
        For i = 0 To 5
            Dim name = Unique("Svc" & i)
            Exec("insert into Setup_Description (Description,Duration,Price,Category,delete_flag,discount_flag,fore_Color,Back_color,Predefined_Package,Number_Of_Sessions,Bundle,Cost_Price,Link_Account,A_ID,Account_Action,Link_Stock,Barcode,Invoice_Display_Flag,Action_Amount,Image_Flag,Image_Location,Scaled_Item,VAT_Percentage) " &
                 "values (@p0,'30',@p1,@p2,'0','1','Black','White','0',0,'0',5,'0',0,'','0','','1',0,'0','','0',0)", name, 20 + i * 10, cats(i))
            ids.Add(CDec(Db.Scalar("select max(id) from Setup_Description where Description=@p0", name)))
        Next
        Exec("delete from da_fast_sales where row=1")
        Exec("insert into da_fast_sales (c1,c2,c3,c4,c5,c6,row,type) values (@p0,@p1,@p2,@p3,@p4,@p5,1,'1')", ids(0), ids(1), ids(2), ids(3), ids(4), ids(5))
        If CInt(Db.Scalar("select count(*) from RT_HEADER")) = 0 Then
            Exec("insert into RT_HEADER (COL1,COL2,COL3,COL4,COL5,COL6,COL7,row) values ('SERVICES','','','','','','',1)")
        End If
        Tiles = ids.ToArray()
        Return Tiles
    End Function

    Private Shared Function NewTherapist(name As String) As Decimal
        Exec("insert into Setup_Therapists (Therapist,delete_flag,Show_Flag,Order_Flag) values (@p0,'0',1,1)", name)
        Return CDec(Db.Scalar("select max(ID) from Setup_Therapists where Therapist=@p0", name))
    End Function

    Private Shared Function NewRoom(name As String) As Decimal
        Exec("insert into Setup_Rooms (Room,Reservations,delete_flag) values (@p0,0,'0')", name)
        Return CDec(Db.Scalar("select max(ID) from Setup_Rooms where Room=@p0", name))
    End Function

    ' Opens the sale screen from the home screen's SALES NEW button and picks the client in the lookup.
    Private Shared Function OpenSale(client As String) As POS.Frm_Operations_New
        EnsureMain()
        EnsureTiles()
        Ui.Click(Forms.Frm_Main.B_Sales_New)
        Assert.True(Forms.Frm_Operations_New.Visible, "SALES NEW opened no sale screen")
        Ui.Click(Forms.Frm_Operations_New.BP_Load_Supplier)
        Ui.Run(Sub()
                   Forms.Frm_LookUp.T_LookUp.Text = client
                   Forms.Frm_LookUp.B_Search.PerformClick()
               End Sub)
        Return Forms.Frm_Operations_New
    End Function

    ' Scans a barcode into the sale: typed into the barcode box and Enter pressed.
    Private Shared Function Scan(f As POS.Frm_Operations_New, barcode As String, Optional qty As String = "") As List(Of String)
        Return Ui.Run(Sub()
                          f.T_Item_Qty.Text = qty
                          f.T_Barcode.Text = barcode
                          f.B_Search.PerformClick()
                      End Sub)
    End Function

    ' Runs an action with app.config keys changed for its length, as a shop configured so would run.
    Private Shared Sub WithSettings(action As Action, ParamArray pairs() As String)
        Dim restore = ChangeSettings(pairs)
        Try
            action()
        Finally
            restore()
        End Try
    End Sub

    Private Shared Sub Shot(f As Form, path As String)
        Ui.Run(Sub()
                   If TypeOf f Is ScrollableControl Then CType(f, ScrollableControl).AutoScrollPosition = New Drawing.Point(0, 0)
               End Sub)
        Ui.Screenshot(path)
    End Sub

    ' A sale of two scanned items for a new client, left open on the sale screen.
    Private Shared Function TwoItemSale(ByRef client As String) As POS.Frm_Operations_New
        client = Unique("Client")
        NewClient(client)
        Dim bc1 = Unique("IA"), bc2 = Unique("IB")
        NewStock(bc1, "Cream " & bc1, 10, 40, 10)
        NewStock(bc2, "Mask " & bc2, 10, 10, 2)
        Dim f = OpenSale(client)
        Scan(f, bc1)
        Scan(f, bc2, "2")
        Return f
    End Function

    Private Shared Function OrderRow(oid As String, entry As String) As DataRow
        Return Db.Query("select * from Order_Main where O_ID=@p0 and O_Date=@p1", oid, CDate(entry)).Rows(0)
    End Function

#End Region

    <Fact>
    Public Sub B1_Sale_ByBarcode_WritesOrderDetailsAndTakesStock()
        Dim client = Unique("SaleClient")
        NewClient(client)
        Dim ct = NewCategory(Unique("Cat"), 0)
        Dim bc1 = Unique("B1A"), bc2 = Unique("B1B")
        Dim s1 = NewStock(bc1, "Shampoo " & bc1, 10, 12.5D, 5, ct)
        Dim s2 = NewStock(bc2, "Comb " & bc2, 4, 3, 1, ct)

        Dim f = OpenSale(client)
        Assert.Equal(client, f.T_Client_Name.Text)
        Scan(f, bc1, "2")
        Scan(f, bc2)
        Shot(f, "/tmp/partb_b1.png")

        Dim oid = f.O_ID
        Dim rows = Db.Query("select Description,Qty,final_price,Type from Order_Details where O_ID=@p0 and O_Date=@p1 and delete_flag='0' order by ID", oid, CDate(f.Entry_date))
        Assert.Equal(2, rows.Rows.Count)
        Assert.Equal(25D, CDec(rows.Rows(0)("final_price")))
        Assert.Equal(8D, CDec(Db.Scalar("select QTY from Stock where id=@p0", s1)))
        Assert.Equal(3D, CDec(Db.Scalar("select QTY from Stock where id=@p0", s2)))
        Assert.Equal(-2D, CDec(Db.Scalar("select QTY from Stock_Trace where Barcode=@p0", bc1)))
        Assert.Equal(2, f.DG_Details.Rows.Count)
        ' Listed here, then 3 sold at another station, then 1 sold from the list: 8 - 3 - 1 left.
        WithSettings(Sub() Ui.Run(Sub()
                                      f.T_Item_Qty.Text = ""
                                      f.T_Barcode.Text = ""
                                      f.T_Description.Text = bc1
                                      f.B_Search.PerformClick()
                                  End Sub), "Automatic Stock Order", "False")
        Exec("update Stock set QTY=QTY-3 where id=@p0", s1)
        Ui.Run(Sub()
                   f.T_Item_Qty.Text = "1"
                   SelectRow(f.DG_Main, 0)
                   Ui.Raise(f, "DG_Main_CellContentClick", f.DG_Main, New DataGridViewCellEventArgs(0, 0))
               End Sub)
        Assert.Equal(4D, CDec(Db.Scalar("select QTY from Stock where id=@p0", s1)))
    End Sub

    <Fact>
    Public Sub B2_CashClose_NumbersInvoice_RecordsPayment_AndPrintsA4()
        Dim client As String = Nothing
        Dim f = TwoItemSale(client)
        Dim oid = f.O_ID, entry = f.Entry_date
        Dim fundsBefore = CDec(If(Db.Scalar("select top 1 Cashier_Cash from Funds order by ID desc"), 0D))
        Dim msgs = Ui.Click(f.B_Cash_1)
        Assert.Contains(msgs, Function(m) m.StartsWith("Are you sure you want to Close Order #" & oid))
        Shot(Forms.Frm_Print_Invoice_A4, "/tmp/partb_b2.png")

        Dim om = OrderRow(oid, entry)
        Assert.Equal("1", om("O_Status").ToString.Trim)
        Assert.Equal("1", om("Payment_Flag").ToString.Trim)
        Assert.Equal(60D, CDec(om("Total")))
        Assert.True(CDec(om("I_ID")) > 0)
        Dim pay = Db.Query("select Type,Total_Amount from Payment_Details where O_ID=@p0 and Operation_Day=@p1", oid, CDate(om("Operation_Day")))
        Assert.Equal("CASH", pay.Rows(0)("Type").ToString)
        Assert.Equal(60D, CDec(pay.Rows(0)("Total_Amount")))
        Assert.Equal(fundsBefore + 60D, CDec(Db.Scalar("select top 1 Cashier_Cash from Funds order by ID desc")))
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Z_Receipt_Details")))
        Assert.True(Forms.Frm_Print_Invoice_A4.Visible, "A4 invoice not shown after close")
        ' PRINT INVOICE prints the A4 layout shown; this machine has no printer, so it stays on screen.
        Ui.Click(Forms.Frm_Print_Invoice_A4.Button2)
        Assert.IsType(Of POS.CR_Invoice_A4_DS)(Forms.Frm_Print_Invoice_A4.CrystalReportViewer1.ReportSource)
        Forms.Frm_Print_Invoice_A4.Close()

        ' B4: re-print the invoice from Operations > Orders > Re-Print Order.
        Ui.Click(Forms.Frm_Main.RePrintInvoiceToolStripMenuItem)
        Dim look = Forms.Frm_lookUp_Invoice
        Ui.Run(Sub()
                   look.T_Invoice_Number.Text = om("I_ID").ToString
                   look.Button2.PerformClick()
               End Sub)
        Assert.True(look.DG.Rows.Count >= 1, "invoice not found")
        Ui.Run(Sub()
                   look.DG.ClearSelection()
                   look.DG.Rows(0).Selected = True
                   Ui.Raise(look, "DG_CellContentClick", look.DG, New DataGridViewCellEventArgs(0, 0))
               End Sub)
        Dim rep = Forms.Frm_Operation_Close_Order
        Assert.Equal("RePrint Invoice", rep.B_Save_And_Close.Text)
        Assert.Equal("60.00", rep.T_Total.Text)
        Ui.Click(rep.B_Save_And_Close)
        Assert.True(Forms.Frm_Print_Invoice_A4.Visible, "A4 invoice not shown on reprint")
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Z_Receipt_Details")))
        Assert.Equal(om("I_ID").ToString, Db.Scalar("select I_ID from Z_Receipt").ToString)
        Forms.Frm_Print_Invoice_A4.Close()
    End Sub

    <Fact>
    Public Sub B2_CashClose_ThenB4_RePrintsTheInvoiceFoundByBarcode()
        Dim client As String = Nothing
        Dim f = TwoItemSale(client)
        Dim oid = f.O_ID
        Dim invoice = PayCash(f)
        Dim barcode = Db.Scalar("select top 1 s.Barcode from Stock s, Order_Details od where s.id=od.Item_id and od.O_ID=@p0 and od.Price=40 order by od.ID desc", oid).ToString
        Ui.Click(Forms.Frm_Main.RePrintInvoiceToolStripMenuItem)
        Dim look = Forms.Frm_lookUp_Invoice
        Ui.Run(Sub()
                   look.T_Barcode.Text = barcode
                   look.T_Client_Filter.Text = client
                   look.Button2.PerformClick()
               End Sub)
        Assert.Equal(invoice, look.DG.Item(1, 0).Value.ToString)
        Ui.Run(Sub()
                   look.DG.ClearSelection()
                   look.DG.Rows(0).Selected = True
                   Ui.Raise(look, "DG_CellContentClick", look.DG, New DataGridViewCellEventArgs(0, 0))
               End Sub)
        Dim rep = Forms.Frm_Operation_Close_Order
        Assert.Equal("RePrint Invoice", rep.B_Save_And_Close.Text)
        Assert.Equal(invoice, rep.T_I_ID.Text)
        CloseWindows()
    End Sub

    <Fact>
    Public Sub B2_CreditInvoice_GoesOnAccount_ThenB5_OrderPaymentPaysIt()
        Dim client As String = Nothing
        Dim f = TwoItemSale(client)
        Dim oid = f.O_ID, entry = f.Entry_date, cid = f.C_ID
        Ui.Click(f.B_Close_Order)
        Dim close = Forms.Frm_Operation_Close_Order
        Assert.True(close.Visible)
        Assert.Equal("60", close.T_Total.Text)

        ' The mistake: a discount without the remark that explains it.
        Ui.Run(Sub() close.T_Discount.Text = "10")
        Assert.Equal("54", close.T_Total.Text)
        Assert.Contains("Remark Is Mandatory", Ui.Click(close.B_Save_And_Close))
        Ui.Run(Sub() close.T_Remarks.Text = "Loyal client")
        Ui.Click(close.B_Credit_Invoice)
        Dim om = OrderRow(oid, entry)
        Assert.Equal("0", om("Payment_Flag").ToString.Trim)
        Assert.Equal(54D, CDec(om("Total")))
        Assert.Equal(54D, CDec(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))
        Assert.Equal(54D, CDec(Db.Scalar("select Debit from Client_Statement where Reference='INVOICE' and C_ID=@p0", cid)))
        For Each p In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Name.StartsWith("Frm_Print")).ToList()
            p.Close()
        Next

        ' B5: the unpaid order is paid from ORDER PAYMENT.
        Ui.Click(Forms.Frm_Main.B_Order_Payment)
        Dim look = Forms.Frm_Lookup_Order_Payment
        Dim row = look.DG_Open_Orders.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(1).Value IsNot Nothing AndAlso r.Cells(1).Value.ToString = oid AndAlso r.Cells(4).Value.ToString = cid)
        Ui.Run(Sub()
                   look.DG_Open_Orders.ClearSelection()
                   row.Selected = True
                   Ui.Raise(look, "DG_Open_Orders_CellContentClick", look.DG_Open_Orders, New DataGridViewCellEventArgs(0, row.Index))
               End Sub)
        Dim pay = Forms.Frm_Operations_Order_Payment
        Assert.Equal("54", pay.T_Total.Text)
        Ui.Run(Sub() pay.T_Paid_USD.Text = "")
        Assert.Contains("Payment Amount is mandatory", Ui.Click(pay.B_Pay))
        Ui.Run(Sub() pay.T_Paid_USD.Text = "54")
        Assert.Contains("Payment done successfully", Ui.Click(pay.B_Pay))
        Assert.Equal("1", OrderRow(oid, entry)("Payment_Flag").ToString.Trim)
        Assert.Equal(0D, CDec(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))
    End Sub

    ' Clicks a quick-sale tile (column col of tile row 0) as the cashier does.
    Private Shared Function ClickTile(f As POS.Frm_Operations_New, col As Integer) As List(Of String)
        Return Ui.Run(Sub()
                          f.DG_Menu.CurrentCell = f.DG_Menu(col, 0)
                          Ui.Raise(f, "DG_Menu_CellClick", f.DG_Menu, New DataGridViewCellEventArgs(col, 0))
                      End Sub)
    End Function

    <Fact>
    Public Sub B1_Sale_ByTile_WithTherapistAndRoom_QueuesOrderTickets()
        Dim tiles = EnsureTiles()
        Dim client = Unique("TileClient")
        NewClient(client, "10")
        Dim therapist = Unique("Th"), room = Unique("Rm")
        NewTherapist(therapist)
        NewTherapist(therapist & "b")
        NewRoom(room)
        Dim f = OpenSale(client)
        Assert.True(f.DG_Menu.Rows.Count >= 1, "no tiles")

        ' The mistake: a tile before the therapist is chosen (with two therapists none is preselected).
        Ui.Run(Sub() f.CB_Room.SelectedItem = room)
        Assert.Contains("Therapist Selection is Mandatory", ClickTile(f, 0))
        Assert.Equal(0, f.DG_Submit_Order.Rows.Count)

        Ui.Run(Sub() f.CB_Therapist.SelectedItem = therapist)
        ClickTile(f, 0)
        Ui.Run(Sub() f.T_Item_Qty.Text = "2")
        ClickTile(f, 1)
        Assert.Equal(2, f.DG_Submit_Order.Rows.Count)
        Assert.True(f.B_Submit_Order.Visible)
        Ui.Click(f.B_Submit_Order)
        Shot(f, "/tmp/partb_b1_tiles.png")

        Dim lines = Db.Query("select Item_id,Price,Qty,final_price,Type,Therapist_Id,Room_Id from Order_Details where O_ID=@p0 and O_Date=@p1 order by ID", f.O_ID, CDate(f.Entry_date))
        Assert.Equal(2, lines.Rows.Count)
        ' Client discount of 10% folded into the unit price (per-unit discount): 20 -> 18, 30 x 2 -> 54.
        Assert.Equal(tiles(0), CDec(lines.Rows(0)("Item_id")))
        Assert.Equal(18D, CDec(lines.Rows(0)("final_price")))
        Assert.Equal(54D, CDec(lines.Rows(1)("final_price")))
        Assert.Equal("SERVICE", lines.Rows(1)("Type").ToString)
        Assert.Equal(CDec(Db.Scalar("select ID from Setup_Therapists where Therapist=@p0", therapist)), CDec(lines.Rows(0)("Therapist_Id")))
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Order_Buffer where O_ID=@p0 and Counter=@p1", f.O_ID, Forms.Frm_Main.Counter)))

        ' The order tickets: P1 and P2 queues for the appointment printers.
        Dim p1 = Db.Query("select Client,Therapist,Room,Type,Price from Order_Buffer_P1_C1 where O_ID=@p0", f.O_ID)
        Assert.Equal(1, p1.Rows.Count)
        Assert.Equal(client, p1.Rows(0)("Client").ToString)
        Assert.Equal(therapist, p1.Rows(0)("Therapist").ToString)
        Assert.Equal(room, p1.Rows(0)("Room").ToString)
        Dim p2 = Db.Query("select Therapist,Room,Type,Qty from Order_Buffer_P2_C1 where O_ID=@p0", f.O_ID)
        Assert.Equal(1, p2.Rows.Count)
        Assert.Equal(therapist, p2.Rows(0)("Therapist").ToString)
        Assert.Equal(room, p2.Rows(0)("Room").ToString)
        Assert.Equal("New Service", p2.Rows(0)("Type").ToString)
    End Sub

    <Fact>
    Public Sub B1_Sale_ByTile_KeepsTheClientDiscount_AfterAServiceThatTakesNone()
        Dim tiles = EnsureTiles()
        Exec("update Setup_Description set discount_flag='0' where ID=@p0", tiles(2))
        Dim client = Unique("TileClient")
        NewClient(client, "10")
        Dim therapist = Unique("Th"), room = Unique("Rm")
        NewTherapist(therapist)
        NewRoom(room)
        Dim f = OpenSale(client)
        Ui.Run(Sub() f.CB_Room.SelectedItem = room)
        Ui.Run(Sub() f.CB_Therapist.SelectedItem = therapist)
        ClickTile(f, 2)
        ClickTile(f, 0)
        Ui.Click(f.B_Submit_Order)
        ' The 40 service takes no discount; the 20 one after it still takes the client's 10% and keeps 20 as its original unit price.
        Dim lines = Db.Query("select final_price,Original_Unit_Price from Order_Details where O_ID=@p0 and O_Date=@p1 order by ID", f.O_ID, CDate(f.Entry_date))
        Assert.Equal(40D, CDec(lines.Rows(0)("final_price")))
        Assert.Equal(18D, CDec(lines.Rows(1)("final_price")))
        Assert.Equal(20D, CDec(lines.Rows(1)("Original_Unit_Price")))
    End Sub

    Private Shared Sub SelectRow(g As DataGridView, index As Integer)
        g.ClearSelection()
        g.Rows(index).Selected = True
        g.CurrentCell = g.Rows(index).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
    End Sub

    ' Closes the sale in cash (CASH USD) and returns its invoice number.
    Private Shared Function PayCash(f As POS.Frm_Operations_New) As String
        Dim oid = f.O_ID, entry = f.Entry_date
        Ui.Click(f.B_Cash_1)
        CloseWindows()
        Return OrderRow(oid, entry)("I_ID").ToString
    End Function

    <Fact>
    Public Sub B3_OpenOrder_IsResumedFromOrdersManagement()
        Dim client As String = Nothing
        Dim f = TwoItemSale(client)
        Dim oid = f.O_ID, entry = f.Entry_date
        ' Leaving the sale screen keeps the order open for later.
        Ui.Run(Sub() f.Close())
        Assert.Equal("0", OrderRow(oid, entry)("O_Status").ToString.Trim)

        Ui.Click(Forms.Frm_Main.B_Sales_Open_Orders)
        Dim look = Forms.Frm_LookUp_Orders
        Dim row = look.DG_Open_Orders.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(3).Value IsNot Nothing AndAlso r.Cells(3).Value.ToString = client)
        Ui.Run(Sub()
                   SelectRow(look.DG_Open_Orders, row.Index)
                   Ui.Raise(look, "DG_Open_Orders_CellContentClick", look.DG_Open_Orders, New DataGridViewCellEventArgs(0, row.Index))
               End Sub)
        Dim again = Forms.Frm_Operations_New
        Assert.True(again.Visible)
        Assert.Equal(oid, again.O_ID)
        Assert.Equal(client, again.T_Client_Name.Text)
        Assert.Equal(2, again.DG_Details.Rows.Count)
        Assert.Equal("60", again.T_Total.Text)

        ' One more item on the resumed order, then it is paid.
        Dim bc = Unique("IC")
        NewStock(bc, "Oil " & bc, 5, 7, 3)
        Scan(again, bc)
        Assert.Equal(3, again.DG_Details.Rows.Count)
        Ui.Click(again.B_Cash_1)
        Dim om = OrderRow(oid, entry)
        Assert.Equal(67D, CDec(om("Total")))
        Assert.Equal("1", om("Payment_Flag").ToString.Trim)
    End Sub

    ' Opens the return screen on a paid invoice, as the main screen's return button and the invoice lookup do.
    Private Shared Function OpenReturn(invoice As String) As POS.Frm_Operations_Return
        Ui.Click(Forms.Frm_Main.B_Sales_Return)
        Dim look = Forms.Frm_lookUp_Invoice
        Ui.Run(Sub()
                   look.T_Invoice_Number.Text = invoice
                   look.Button2.PerformClick()
               End Sub)
        Ui.Run(Sub()
                   SelectRow(look.DG, 0)
                   Ui.Raise(look, "DG_CellContentClick", look.DG, New DataGridViewCellEventArgs(0, 0))
               End Sub)
        Return Forms.Frm_Operations_Return
    End Function

    <Fact>
    Public Sub B6_Return_OfOneItem_CreditsClientAndStock_B8_RePrintsIt()
        Dim client As String = Nothing
        Dim f = TwoItemSale(client)
        Dim cid = f.C_ID
        Dim invoice = PayCash(f)
        Dim cream = CDec(Db.Scalar("select top 1 Item_id from Order_Details where O_ID=@p0 and Price=40 order by ID desc", f.O_ID))
        Dim stockBefore = CDec(Db.Scalar("select QTY from Stock where id=@p0", cream))

        Dim r = OpenReturn(invoice)
        Assert.True(r.Visible)
        Assert.Equal(2, r.DG_Buffer.Rows.Cast(Of DataGridViewRow).Count(Function(x) Not x.IsNewRow))
        Dim returnNumber = r.T_Return_Number.Text

        ' The mistakes: no Masks back, then more Masks back than were sold.
        Dim maskRow = r.DG_Buffer.Rows.Cast(Of DataGridViewRow).First(Function(x) Not x.IsNewRow AndAlso x.Cells(2).Value.ToString.StartsWith("Mask"))
        Dim msgs = Ui.Run(Sub()
                              r.T_Item_Qty.Text = "0"
                              SelectRow(r.DG_Buffer, maskRow.Index)
                              Ui.Raise(r, "DG_Buffer_CellContentClick", r.DG_Buffer, New DataGridViewCellEventArgs(0, maskRow.Index))
                          End Sub)
        Assert.Contains("Return Qty is Mandatory", msgs)
        Assert.Equal(1, r.DG_Return_Details.Rows.Count)
        msgs = Ui.Run(Sub()
                          r.T_Item_Qty.Text = "5"
                          SelectRow(r.DG_Buffer, maskRow.Index)
                          Ui.Raise(r, "DG_Buffer_CellContentClick", r.DG_Buffer, New DataGridViewCellEventArgs(0, maskRow.Index))
                      End Sub)
        Assert.Contains(msgs, Function(m) m.StartsWith("Requested Qty can't be refunded"))

        ' A Mask goes back too (its stock, weighed, stands at 8.25), and a Cream.
        Dim mask = CDec(Db.Scalar("select top 1 Item_id from Order_Details where O_ID=@p0 and Price=10 order by ID desc", f.O_ID))
        Exec("update Stock set QTY=8.25 where id=@p0", mask)
        For Each item In {"Mask", "Cream"}
            Dim row = r.DG_Buffer.Rows.Cast(Of DataGridViewRow).First(Function(x) Not x.IsNewRow AndAlso x.Cells(2).Value.ToString.StartsWith(item))
            Ui.Run(Sub()
                       r.T_Item_Qty.Text = "1"
                       SelectRow(r.DG_Buffer, row.Index)
                       Ui.Raise(r, "DG_Buffer_CellContentClick", r.DG_Buffer, New DataGridViewCellEventArgs(0, row.Index))
                   End Sub)
        Next
        Assert.Equal(9.25D, CDec(Db.Scalar("select QTY from Stock where id=@p0", mask)))
        ' The Mask line is clicked, the Cream row then selected without a click, and the return
        ' cancelled: the clicked Mask line is the one cancelled, to its stock of 8.25.
        Ui.Run(Sub()
                   SelectRow(r.DG_Return_Details, 0)
                   Ui.Raise(r, "DG_Return_Details_CellContentClick", r.DG_Return_Details, New DataGridViewCellEventArgs(0, 0))
                   SelectRow(r.DG_Return_Details, 1)
               End Sub)
        Assert.Contains("Return Cancellation successfully done.", Ui.Click(r.B_Cancel_Return))
        Assert.Equal(8.25D, CDec(Db.Scalar("select QTY from Stock where id=@p0", mask)))
        Assert.Equal(1, r.DG_Return_Details.Rows.Cast(Of DataGridViewRow).Count(Function(x) Not x.IsNewRow))
        Assert.Equal("40", r.T_Total.Text)
        Ui.Click(r.B_Save_Close)
        Shot(Forms.Frm_Print_Return, "/tmp/partb_b6.png")

        Assert.Equal(stockBefore + 1, CDec(Db.Scalar("select QTY from Stock where id=@p0", cream)))
        Dim ret = Db.Query("select Invoice_number,Total,C_ID from Order_Return where Return_number=@p0", returnNumber).Rows(0)
        Assert.Equal(invoice, ret("Invoice_number").ToString)
        Assert.Equal(40D, CDec(ret("Total")))
        Assert.Equal(-40D, CDec(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))
        Assert.Equal(40D, CDec(Db.Scalar("select Credit from Client_Statement where Reference='INV RETURN' and R_ID=@p0", returnNumber)))
        Assert.Equal(0D, CDec(Db.Scalar("select Qty_R from Order_Details where O_ID=@p0 and Item_id=@p1 and O_Date=(select max(O_Date) from Order_Details where Item_id=@p1)", f.O_ID, cream)))
        Assert.True(Forms.Frm_Print_Return.Visible, "return slip not shown")
        CloseWindows()

        ' B8: Operations > Orders > Re-Print Order Return.
        Ui.Click(Forms.Frm_Main.RePrintOrderReturnToolStripMenuItem)
        Dim rl = Forms.Frm_Lookup_Invoice_Return
        Ui.Run(Sub()
                   rl.T_Invoice_Number.Text = returnNumber
                   rl.B_Search.PerformClick()
               End Sub)
        Ui.Run(Sub()
                   SelectRow(rl.DG, 0)
                   Ui.Raise(rl, "DG_CellContentClick", rl.DG, New DataGridViewCellEventArgs(0, 0))
               End Sub)
        Dim rp = Forms.Frm_Operations_Return
        Assert.Equal("Print Invoice Return", rp.B_Save_Close.Text)
        Assert.Equal(1, rp.DG_Return_Details.Rows.Cast(Of DataGridViewRow).Count(Function(x) Not x.IsNewRow))
        Ui.Click(rp.B_Save_Close)
        Assert.True(Forms.Frm_Print_Return.Visible, "return slip not shown on re-print")
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Order_Return where Return_number=@p0", returnNumber)))
    End Sub

    ' A return booked to another client and saved with a refund opens the payment voucher of that client.
    <Fact>
    Public Sub B6_Return_BookedToAnotherClient_RefundOpensThatClientsVoucher()
        Dim client As String = Nothing
        Dim f = TwoItemSale(client)
        Dim invoice = PayCash(f)
        Dim other = Unique("Other")
        Dim otherId = NewClient(other)
        Dim r = OpenReturn(invoice)
        Ui.Click(r.BP_Load_Supplier)
        Ui.PickInLookUp(other)
        Dim row = r.DG_Buffer.Rows.Cast(Of DataGridViewRow).First(Function(x) Not x.IsNewRow AndAlso x.Cells(2).Value.ToString.StartsWith("Cream"))
        Ui.Run(Sub()
                   r.T_Item_Qty.Text = "1"
                   SelectRow(r.DG_Buffer, row.Index)
                   Ui.Raise(r, "DG_Buffer_CellContentClick", r.DG_Buffer, New DataGridViewCellEventArgs(0, row.Index))
               End Sub)
        Ui.Click(r.B_Save_Refund)
        Dim v = Forms.Frm_Account_Client_Payment_Voucher
        Assert.Equal(CStr(otherId), v.T_S_ID.Text)
        Assert.Equal(CDec(Db.Scalar("select Account_Balance from Clients where ID=@p0", otherId)), CDec(v.T_Account.Text))
        Assert.True(CDec(v.T_Account.Text) < 0)
        CloseWindows()
    End Sub

    ' A returned line with VAT, given half off in the return screen, carries the VAT of its new price.
    <Fact>
    Public Sub B6_Return_OfALineWithVat_DiscountedThere_CreditsTheNewPriceWithItsVat()
        Dim client As String = Nothing
        Dim f = TwoItemSale(client)
        Dim invoice = PayCash(f)
        ' The Cream line at 40 carries a VAT of 10 percent, included in the price.
        Exec("update Order_Details set VAT_Percentage=10 where ID=(select max(ID) from Order_Details where O_ID=@p0 and Price=40)", f.O_ID)
        Dim r = OpenReturn(invoice)
        Dim row = r.DG_Buffer.Rows.Cast(Of DataGridViewRow).First(Function(x) Not x.IsNewRow AndAlso x.Cells(2).Value.ToString.StartsWith("Cream"))
        Ui.Run(Sub()
                   r.T_Item_Qty.Text = "1"
                   SelectRow(r.DG_Buffer, row.Index)
                   Ui.Raise(r, "DG_Buffer_CellContentClick", r.DG_Buffer, New DataGridViewCellEventArgs(0, row.Index))
               End Sub)
        Assert.Equal("3.64", r.T_Total_VAT.Text)
        ' 40 becomes 20, whose VAT is 20 - 20 / 1.1 = 1.82.
        Ui.Run(Sub()
                   SelectRow(r.DG_Return_Details, 0)
                   Ui.Raise(r, "DG_Return_Details_CellContentClick", r.DG_Return_Details, New DataGridViewCellEventArgs(0, 0))
                   r.T_Item_Discount.Text = "50"
                   r.T_New_Price.Text = "20"
               End Sub)
        Ui.Click(r.B_Setdiscount)
        Assert.Equal("20", r.T_Total.Text)
        Assert.Equal("1.82", r.T_Total_VAT.Text)
        ' Saved, the client is credited 21.82, the return's after-tax total that its slip prints.
        Dim returnNumber = r.T_Return_Number.Text
        Ui.Click(r.B_Save_Close)
        Assert.Equal(21.82D, CDec(Db.Scalar("select Total_After_Tax from Order_Return where Return_number=@p0", returnNumber)))
        Assert.Equal(21.82D, CDec(Db.Scalar("select Credit from Client_Statement where Reference='INV RETURN' and R_ID=@p0", returnNumber)))
        Assert.Equal(-21.82D, CDec(Db.Scalar("select Account_Balance from Clients where ID=@p0", f.C_ID)))
        Assert.Equal(21.82D, CDec(Db.Scalar("select Total_After_Tax from Z_Receipt")))
        CloseWindows()
    End Sub

    Private Shared Sub PickInLookup(text As String)
        Ui.Run(Sub()
                   Forms.Frm_LookUp.T_LookUp.Text = text
                   Forms.Frm_LookUp.B_Search.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub B12_GiftVoucher_IssuedInSale_ThenConsumedInManagement()
        Dim client As String = Nothing
        Dim f = TwoItemSale(client)
        Dim friendName = Unique("Friend")
        Dim friendId = NewClient(friendName)
        Ui.Click(f.B_Add_Voucher)
        Dim v = Forms.Frm_Operations_Gift_Voucher_New
        Assert.True(v.Visible)
        Assert.Equal(client, v.T_Name_From.Text)
        Ui.Click(v.BP_Load_Client_To)
        PickInLookup(friendName)
        Dim reference = Unique("GV")
        Ui.Run(Sub()
                   v.T_AMOUNT.Text = "25"
                   v.DTP_Expiry_Date.Value = Today.AddMonths(6)
               End Sub)
        ' The mistake: no voucher reference.
        Assert.Contains("Voucher Ref# is Mandatory", Ui.Click(v.B_CASH))
        Ui.Run(Sub() v.T_REF.Text = reference)
        Assert.Contains("Gift Voucher Save successfully", Ui.Click(v.B_CASH))

        Dim voucher = Db.Query("select ID,Amount,C_ID_From,C_ID_To,Consumed from Vouchers where Reference=@p0", reference).Rows(0)
        Assert.Equal(25D, CDec(voucher("Amount")))
        Assert.Equal(CDec(f.C_ID), CDec(voucher("C_ID_From")))
        Assert.Equal(friendId, CDec(voucher("C_ID_To")))
        Assert.Equal(25D, CDec(Db.Scalar("select Debit from Client_Statement where Reference='GIFT VOUCHER' and R_ID=@p0", voucher("ID"))))
        ' The voucher is a pending line of the sale; submitted, it joins the order.
        Assert.Equal(1, f.DG_Submit_Order.Rows.Count)
        Ui.Click(f.B_Submit_Order)
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Order_Details where O_ID=@p0 and O_Date=@p1 and Type='GIFT VOUCHER' and final_price=25", f.O_ID, CDate(f.Entry_date))))
        Assert.Equal("85", f.T_Total.Text)

        ' Operations > Gift Vouchers > Manage Vouchers: found by reference and consumed.
        Ui.Click(Forms.Frm_Main.ManageVouchersToolStripMenuItem)
        Dim m = Forms.Frm_Operations_Gift_Voucher_Management
        Ui.Run(Sub()
                   m.T_Search.Text = reference
                   m.B_Search.PerformClick()
               End Sub)
        Assert.Equal(1, m.DG.Rows.Count)
        Ui.Run(Sub() SelectRow(m.DG, 0))
        Assert.Contains("Voucher successfully updated", Ui.Click(m.B_Consume))
        Assert.Equal("1", Db.Scalar("select Consumed from Vouchers where Reference=@p0", reference).ToString.Trim)
        Assert.Equal(0, m.DG.Rows.Count)
    End Sub

    <Fact>
    Public Sub B13_RepairOrder_IsSaved_ThenCheckedAndDeliveredFromHome()
        EnsureMain()
        Dim client = Unique("RepairClient")
        Dim cid = NewClient(client)
        Ui.Click(Forms.Frm_Main.B_Repair_Order)
        Dim r = Forms.Frm_Operations_Repair_Order
        Assert.True(r.Visible)
        ' The mistake: no client.
        Ui.Run(Sub()
                   r.T_Product.Text = "Watch"
                   r.T_Description.Text = "Broken strap"
               End Sub)
        Assert.Contains("Client is mandatory", Ui.Click(r.B_Save))
        Ui.Click(r.B_Client)
        PickInLookup(client)
        Assert.Equal(client, r.T_Client_Name.Text)
        Ui.Run(Sub()
                   r.T_Product.Text = "Watch"
                   r.T_Description.Text = "Broken strap"
                   r.T_Estimated_Price.Text = "35"
                   r.T_DownPayment.Text = "10"
               End Sub)
        Dim msgs = Ui.Click(r.B_Save)
        Dim id = CDec(Db.Scalar("select max(ID) from Product where Client_ID=@p0 and Type='Repair'", cid))
        Assert.Contains("Repair Order #R" & id & " successfully saved", msgs)
        Assert.Equal(1, r.DG.Rows.Count)
        Dim p = Db.Query("select product,Description,Estimated_Selling_Price,DownPayment,Delivery_Status from Product where ID=@p0", id).Rows(0)
        Assert.Equal("Watch", p("product").ToString)
        Assert.Equal(35D, CDec(p("Estimated_Selling_Price")))
        Assert.Equal("Pending", p("Delivery_Status").ToString)
        CloseWindows()

        ' CHECK ORDER STATUS on the home screen, then the delivery.
        Dim main = Forms.Frm_Main
        Ui.Click(main.B_Check_Order_Status)
        Ui.Run(Sub()
                   main.T_O_Number.Text = "R" & id
                   Ui.Raise(main, "T_O_Number_KeyPress", main.T_O_Number, New KeyPressEventArgs(ChrW(13)))
               End Sub)
        Assert.Contains(client, main.L_O_Client.Text)
        Assert.True(main.P_O_Delivery.Visible)
        Assert.Contains("Delivered To is mandatory", Ui.Click(main.Button4))
        Ui.Run(Sub() main.T_O_D_Delivered_To.Text = client)
        Ui.Click(main.Button4)
        Dim d = Db.Query("select Delivery_Status,Delivered_To from Product where ID=@p0", id).Rows(0)
        Assert.Equal("Finished", d("Delivery_Status").ToString)
        Assert.Equal(client, d("Delivered_To").ToString)
    End Sub

    <Fact>
    Public Sub B13_CheckOrderStatus_AfterAMistypedNumber_StillFindsTheNextOrder()
        EnsureMain()
        Dim client = Unique("RepairClient")
        Dim cid = NewClient(client)
        Exec("insert into Product (Client_ID,C_ID,product,status,Type,Delivery_Status,delete_flag) values (@p0,@p0,'Watch','Pending','Repair','Pending','0')", cid)
        Dim id = CDec(Db.Scalar("select max(ID) from Product where Client_ID=@p0", cid))
        Dim main = Forms.Frm_Main
        Dim lookUp = Function(number As String) Ui.Run(Sub()
                                                            main.T_O_Number.Text = number
                                                            Ui.Raise(main, "T_O_Number_KeyPress", main.T_O_Number, New KeyPressEventArgs(ChrW(13)))
                                                        End Sub)
        Ui.Click(main.B_Check_Order_Status)
        ' A slip of the finger: the server can't read "12a" as an order number.
        Assert.Contains("Order doesn't exist", lookUp("R12a"))
        ' The next lookup, typed right, finds its order.
        Assert.Empty(lookUp("R" & id))
        Assert.Contains(client, main.L_O_Client.Text)
    End Sub

    <Fact>
    Public Sub B9_CheckPrice_ByBarcode_ShowsPriceAndGoldPrice()
        EnsureMain()
        Dim bc = Unique("CP"), gold = Unique("AU")
        NewStock(bc, "Perfume " & bc, 3, 12.5D, 4)
        NewStock(gold, "Ring " & gold, 1, 0, 0)
        Exec("update Stock set Gold_Flag='1',Weight='5',Selling_Labor=10 where Barcode=@p0", gold)
        Dim main = Forms.Frm_Main
        Ui.Click(main.B_Check_Price)
        Dim check = Function(code As String) Ui.Run(Sub()
                                                         main.T_Barcode.Text = code
                                                         Ui.Raise(main, "T_Barcode_KeyPress", main.T_Barcode, New KeyPressEventArgs(ChrW(13)))
                                                     End Sub)
        check(bc)
        Assert.Equal("12.5", main.T_Price.Text)
        ' Gold: weight x (labour + gold price per gram); the gold ounce rate is 0 here, so 5 x 10.
        check(gold)
        Assert.Equal("5", main.T_Weight.Text)
        Assert.Equal("50", main.T_Price.Text)
        Assert.Contains("Item doens't exist", check(Unique("NONE")))
    End Sub

    <Fact>
    Public Sub B11_BulkSaleDiscount_IsAppliedToMatchingItems_AndUsedInTheSale()
        EnsureMain()
        Dim token = Unique("Bulk")
        Exec("insert into Suppliers (Name,delete_Flag) values (@p0,'0')", token)
        Dim sid = CDec(Db.Scalar("select max(ID) from Suppliers where Name=@p0", token))
        Dim bc1 = token & "A", bc2 = token & "B"
        NewStock(bc1, token & " Serum", 5, 20, 5)
        NewStock(bc2, token & " Lotion", 5, 40, 5)
        Exec("update Stock set S_ID=@p0 where Barcode in (@p1,@p2)", sid, bc1, bc2)

        Ui.Click(Forms.Frm_Main.ApplySaleDiscountByBulkToolStripMenuItem)
        Dim b = Forms.Frm_Operations_Sale_Discount_Bulk
        Assert.True(b.Visible)
        ' The mistake: "QTY less than" chosen with no quantity.
        Ui.Run(Sub()
                   b.RB_QTY_Less_1.Checked = True
                   b.T_NUM.Text = ""
               End Sub)
        Assert.Contains("QTY is Mandatory", Ui.Click(b.Button2))
        Ui.Run(Sub()
                   b.RB_Qty_All.Checked = True
                   b.CB_ALL_DATES.Checked = True
                   b.T_Description_S.Text = token
                   b.T_DISCOUNT.Text = "15"
               End Sub)
        Assert.Contains("Number of Imapacted stock Items is 2 Total Pieces: 10", Ui.Click(b.Button2))
        Assert.Contains("Sale Discount Successfully Applied!", Ui.Click(b.B_Apply))
        Assert.Equal(15D, CDec(Db.Scalar("select Sale_Discount from Stock where Barcode=@p0", bc1)))
        Assert.Equal(15D, CDec(Db.Scalar("select Sale_Discount from Stock where Barcode=@p0", bc2)))

        ' The item discount now applies at the till: 20 less 15% = 17.
        Dim client = Unique("BulkClient")
        NewClient(client)
        Dim f = OpenSale(client)
        Scan(f, bc1)
        Assert.Equal(17D, CDec(Db.Scalar("select final_price from Order_Details where O_ID=@p0 and O_Date=@p1", f.O_ID, CDate(f.Entry_date))))
    End Sub

    ' Items of two suppliers; returns the bulk discount screen with all dates and quantities.
    Private Shared Function BulkScreen(token As String) As POS.Frm_Operations_Sale_Discount_Bulk
        EnsureMain()
        For Each k In {"A", "B"}
            Exec("insert into Suppliers (Name,delete_Flag,Type) values (@p0,'0','Stock')", token & k)
            NewStock(token & k, token & " Serum " & k, 5, 20, 5)
            Exec("update Stock set S_ID=(select max(ID) from Suppliers where Name=@p0) where Barcode=@p0", token & k)
        Next
        Ui.Click(Forms.Frm_Main.ApplySaleDiscountByBulkToolStripMenuItem)
        Dim b = Forms.Frm_Operations_Sale_Discount_Bulk
        Ui.Run(Sub()
                   b.RB_Qty_All.Checked = True
                   b.CB_ALL_DATES.Checked = True
                   b.T_DISCOUNT.Text = "15"
               End Sub)
        Return b
    End Function

    <Fact>
    Public Sub B11_BulkSaleDiscount_FiltersChangedAfterTheCount_AreCountedAgain()
        Dim token = Unique("BulkF")
        Dim b = BulkScreen(token)
        Ui.Run(Sub() b.T_Description_S.Text = token & " Serum A")
        Assert.Contains("Number of Imapacted stock Items is 1 Total Pieces: 5", Ui.Click(b.Button2))
        ' The description is widened after the count was accepted.
        Ui.Run(Sub() b.T_Description_S.Text = token)
        Ui.Click(b.B_Apply)
        Assert.Equal(0D, CDec(Db.Scalar("select Sale_Discount from Stock where Barcode=@p0", token & "B")))
    End Sub

    <Fact>
    Public Sub B11_BulkSaleDiscount_SupplierClearedBeforeTheCount_AppliesToAllSuppliers()
        Dim token = Unique("BulkS")
        Dim b = BulkScreen(token)
        Ui.Run(Sub()
                   b.T_Description_S.Text = token
                   b.CB_Supplier_S.Text = token & "A"
                   b.CB_Supplier_S.Text = ""
               End Sub)
        Assert.Contains("Number of Imapacted stock Items is 2 Total Pieces: 10", Ui.Click(b.Button2))
        Assert.Contains("Sale Discount Successfully Applied!", Ui.Click(b.B_Apply))
        Assert.Equal(15D, CDec(Db.Scalar("select Sale_Discount from Stock where Barcode=@p0", token & "B")))
    End Sub

    <Fact>
    Public Sub B10_ItemSearch_HereAndInOtherBranches()
        EnsureMain()
        Dim token = Unique("Srch")
        NewStock(token & "1", token & " Gel", 4.25D, 9, 3)
        CloudExec("insert into Users (User_Name,Tenant,Shop_Name,ShopName) values ('B2','Branch2','POS','POS')")
        For Each q In {7, 2}
            CloudExec("insert into Stock (Tenant,Entry_Date,Barcode,Description,Category,QTY,General1,General2,General3,General4,Choice,Choice2,Selling_Price_USd,Selling_Price_LBP,Selling_Price_EUR,delete_Flag) values ('Branch2',getdate(),@p0,@p1,'General',@p2,'','','','','','',9,0,0,'0')", token & "1", token & " Gel", q)
        Next
        ' This shop's own row, an unrelated tenant's and a deleted one are no other branch's stock.
        For Each t In {"Main", "Elsewhere", "Branch2"}
            CloudExec("insert into Stock (Tenant,Entry_Date,Barcode,Description,Category,QTY,General1,General2,General3,General4,Choice,Choice2,Selling_Price_USd,Selling_Price_LBP,Selling_Price_EUR,delete_Flag) values (@p0,getdate(),@p1,@p2,'General',5,'','','','','','',9,0,0,@p3)", t, token & "1", token & " Gel", If(t = "Branch2", "1", "0"))
        Next
        ' A shop without reservations or helpers shows ITEM SEARCH on that home button.
        WithSettings(Sub() Ui.Click(Forms.Frm_Main.B_Reservations), "Reservations", "False", "Helper Module", "False")
        Dim f = Forms.Frm_Report_Items_Search
        Assert.True(f.Visible)
        Assert.True(f.B_Search_Other_Branches.Visible)
        ' The mistake: searching with nothing typed.
        Assert.Contains("Description or Barcode is mandatory", Ui.Click(f.B_Search))
        Ui.Run(Sub()
                   f.T_Barcode.Text = token & "1"
                   f.B_Search.PerformClick()
               End Sub)
        Assert.Equal(token & " Gel", f.DG.Rows(0).Cells("Description").Value.ToString)
        Assert.Equal(4.25D, CDec(f.DG.Rows(0).Cells("QTY").Value))
        Assert.Equal("4.25", f.T_TOTAL_COUNT.Text)
        ' Where "Currency Control" is not Divide the totals are in LBP: the USD price times the rate
        ' (1500 here), found by barcode or by description, in the list and in its details alike.
        Dim rateBefore = Db.Scalar("select LBP_RATE_BUY from Exchange_Rate")
        Exec("update Exchange_Rate set LBP_RATE_BUY=1500")
        Ui.Run(Sub() Forms.Frm_Main.Load_Currency_Changes())
        Try
            For Each typed In {token & "1", ""}
                WithSettings(Sub() Ui.Run(Sub()
                                              f.T_Barcode.Text = typed
                                              f.T_Description.Text = token
                                              f.B_Search.PerformClick()
                                          End Sub), "Currency Control", "Multiply")
                Assert.Equal(4.25D * 9 * 1500, CDec(f.DG_ALL.Rows(0).Cells("TOTAL Selling").Value))
                Assert.Equal(4.25D * 9 * 1500, CDec(f.DG.Rows(0).Cells("TOTAL Selling").Value))
                Assert.Equal(4.25D * 3 * 1500, CDec(f.DG.Rows(0).Cells("TOTAL Cost").Value))
            Next
        Finally
            Exec("update Exchange_Rate set LBP_RATE_BUY=@p0", rateBefore)
            Ui.Run(Sub() Forms.Frm_Main.Load_Currency_Changes())
        End Try

        Ui.Run(Sub()
                   f.T_Barcode.Text = ""
                   f.T_Description.Text = token
                   f.B_Search_Other_Branches.PerformClick()
               End Sub)
        Assert.Equal(2, f.DG.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Assert.Equal("Branch2", f.DG_ALL.Rows(0).Cells("Tenant").Value.ToString)
        Assert.Equal("9", f.T_TOTAL_COUNT.Text)
        Ui.Run(Sub()
                   f.T_Barcode.Text = token & "1"
                   f.B_Search_Other_Branches.PerformClick()
               End Sub)
        Assert.Equal(2, f.DG.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        ' A search the server refuses (a zero LBP buying rate: Divide mode divides by it) fails, in
        ' other branches and here; the searches after it still run.
        Exec("update Exchange_Rate set LBP_RATE_BUY=0")
        Ui.Run(Sub() Forms.Frm_Main.Load_Currency_Changes())
        Try
            For Each b In {f.B_Search_Other_Branches, f.B_Search}
                Ui.Run(Sub() f.T_Barcode.Text = token & "1")
                Assert.ThrowsAny(Of Exception)(Sub() Ui.Click(b))
            Next
        Finally
            Exec("update Exchange_Rate set LBP_RATE_BUY=@p0", rateBefore)
            Ui.Run(Sub() Forms.Frm_Main.Load_Currency_Changes())
        End Try
        Ui.Run(Sub() f.T_Barcode.Text = token & "1")
        Ui.Click(f.B_Search)
        Assert.Equal("4.25", f.T_TOTAL_COUNT.Text)
        Ui.Run(Sub() f.T_Barcode.Text = token & "1")
        Ui.Click(f.B_Search_Other_Branches)
        Assert.Equal("9", f.T_TOTAL_COUNT.Text)
        Shot(f, "/tmp/partb_b10.png")
    End Sub

    ' The scale on the serial port: where the port cannot be opened the sale screen says so and the
    ' weight is typed instead. (Mono's SerialPort sets the DTR line by ioctl when it opens a port, which
    ' a pseudo-terminal refuses, so no scale can be attached on this machine.)
    <Fact>
    Public Sub B1_Scale_NotReachable_IsShown_AndTheWeightIsTyped()
        Dim client = Unique("ScaleClient")
        NewClient(client)
        Dim bc = Unique("KG")
        NewStock(bc, "Dates per kg " & bc, 10, 8, 4)
        Dim f As POS.Frm_Operations_New = Nothing
        WithSettings(Sub() f = OpenSale(client), "Scale Connection", "True", "COM_PORT", "/dev/null")
        Assert.Equal("SCALE NOT-CONNECTED", f.L_Connection.Text)
        Assert.True(f.L_Connection.Visible)
        Scan(f, bc, "1.25")
        Assert.Equal(1.25D, CDec(Db.Scalar("select Qty from Order_Details where O_ID=@p0 and O_Date=@p1", f.O_ID, CDate(f.Entry_date))))
        Assert.Equal(10D, CDec(Db.Scalar("select final_price from Order_Details where O_ID=@p0 and O_Date=@p1", f.O_ID, CDate(f.Entry_date))))
        Assert.Equal(8.75D, CDec(Db.Scalar("select QTY from Stock where Barcode=@p0", bc)))
    End Sub

    <Fact>
    Public Sub B1_LineDiscount_InTheDiscountScreen_ChangesTheSoldLine()
        Dim client As String = Nothing
        Dim f = TwoItemSale(client)
        Dim cream = f.DG_Details.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(1).Value.ToString.StartsWith("Cream"))
        Dim lineId = cream.Cells(8).Value
        Ui.Run(Sub()
                   SelectRow(f.DG_Details, cream.Index)
                   Ui.Raise(f, "DG_Details_DoubleClick", f.DG_Details, EventArgs.Empty)
               End Sub)
        Dim d = Forms.Frm_Operation_Discount
        Assert.True(d.Visible)
        Assert.Equal("40.00", d.T_Price_Main.Text)
        ' The mistake: the discount box emptied.
        Ui.Run(Sub() d.T_Item_Discount.Text = "")
        Assert.Contains("New Price and Item Discounts are Mandatory", Ui.Click(d.B_Set_Price))
        Ui.Run(Sub()
                   Ui.Raise(d, "T_Item_Discount_KeyPress", d.T_Item_Discount, New KeyPressEventArgs("2"c))
                   d.T_Item_Discount.Text = "25"
               End Sub)
        Ui.Click(d.B_Set_Price)
        Dim line = Db.Query("select Item_Discount,final_price from Order_Details where ID=@p0", lineId).Rows(0)
        Assert.Equal(25D, CDec(line("Item_Discount")))
        Assert.Equal(30D, CDec(line("final_price")))
        Assert.Equal("50", f.T_Total.Text)
    End Sub

    <Fact>
    Public Sub B1_LineQuantity_DeductedInTheDiscountScreen_TakesTheVatOfTheNewPrice()
        Dim client As String = Nothing
        Dim f = TwoItemSale(client)
        Dim mask = f.DG_Details.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(1).Value.ToString.StartsWith("Mask"))
        Dim lineId = mask.Cells(8).Value
        ' The line of two masks at 10 carries a VAT of 10 percent: 2 on 20.
        Exec("update Order_Details set VAT_Percentage=10,VAT_Amount=2 where ID=@p0", lineId)
        Ui.Run(Sub()
                   SelectRow(f.DG_Details, mask.Index)
                   Ui.Raise(f, "DG_Details_DoubleClick", f.DG_Details, EventArgs.Empty)
               End Sub)
        Dim d = Forms.Frm_Operation_Discount
        Assert.True(d.Visible)
        Ui.Run(Sub() d.T_Modified_QTY.Text = "1")
        Ui.Click(d.BP_Deduct)
        Dim line = Db.Query("select qty,final_price,VAT_Amount from Order_Details where ID=@p0", lineId).Rows(0)
        Assert.Equal(1D, CDec(line("qty")))
        Assert.Equal(10D, CDec(line("final_price")))
        Assert.Equal(1D, CDec(line("VAT_Amount")))
    End Sub

    <Fact>
    Public Sub B1_LicensedService_NeedsARenewalDate_AndRecordsTheLicence()
        Dim client = Unique("LicClient")
        Dim cid = NewClient(client)
        Dim service = Unique("Antivirus")
        Exec("insert into Setup_Customized_Description (Customized_Description,License) values (@p0,'1')", service)
        Dim f = OpenSale(client)
        Ui.Run(Sub() f.CB_Set_Price.Checked = True)
        Assert.True(f.P_Customized.Visible)
        Ui.Run(Sub()
                   f.CB_Customized_Description.SelectedItem = service
                   f.T_Customized_Price.Text = "120"
                   f.T_Customized_Cost_Price.Text = "70"
               End Sub)
        Dim pop = Forms.Frm_Popup_License_Date
        Assert.True(pop.Visible)
        Ui.Run(Sub() pop.Close())
        ' The mistake: adding the licensed service before its renewal date is set.
        Assert.Contains("Need to define License Renewal Date", Ui.Click(f.B_Add))
        pop = Forms.Frm_Popup_License_Date
        Ui.Run(Sub() pop.DTP_Renenwal_Date.Value = Today)
        Assert.Contains("License Renewal Date should be in the future", Ui.Click(pop.B_Set_Price))
        Dim renewal = Today.AddYears(1)
        Ui.Run(Sub() pop.DTP_Renenwal_Date.Value = renewal)
        Ui.Click(pop.B_Set_Price)
        Ui.Click(f.B_Add)
        Assert.Equal(1, f.DG_Submit_Order.Rows.Count)
        Dim lic = Db.Query("select Description,Amount,Expiry_Date,Process_Flag from License_Details where C_ID=@p0", cid).Rows(0)
        Assert.Equal(service, lic("Description").ToString)
        Assert.Equal(120D, CDec(lic("Amount")))
        Assert.Equal(renewal, CDate(lic("Expiry_Date")).Date)
        Ui.Click(f.B_Submit_Order)
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Order_Details where O_ID=@p0 and O_Date=@p1 and Type='CUTOMIZED SERVICE' and final_price=120", f.O_ID, CDate(f.Entry_date))))
    End Sub

    ' B7 opens from the invoice lookup's RETURN FROM BRANCH and reaches the branches' database through
    ' the cloud connection the settings build; its search needs a filter, and each filled box narrows it.
    <Fact>
    Public Sub B7_ReturnFromBranch_OpensOnTheCloudDatabase_AndAsksForAFilter()
        EnsureMain()
        Ui.Click(Forms.Frm_Main.B_Sales_Return)
        Dim look = Forms.Frm_lookUp_Invoice
        Assert.True(look.B_Return_From_Branch.Visible)
        Ui.Click(look.B_Return_From_Branch)
        Dim b = Forms.Frm_Operations_Cloud_Return_From_Other_Branch
        Assert.True(b.Visible)
        Dim con2 = CType(GetType(POS.Frm_Operations_Cloud_Return_From_Other_Branch).GetField("Con2", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(b), SqlConnection)
        Assert.Equal(Forms.Frm_Main.Connection_String_Cloud, con2.ConnectionString)
        Assert.Contains("Invoice#, Client, or Barcode are mandatory", Ui.Click(b.B_Search))
        Dim bc = Unique("CRB"), client = Unique("CRC")
        CloudExec("insert into Clients (Name,Mobile,Tenant,Delete_Flag) values (@p0,'71000999','BR2','0')", client)
        Dim cid = CDec(CloudQuery("select ID from Clients where Name=@p0", client).Rows(0)(0))
        CloudExec("insert into Stock (Tenant,Barcode,Description,delete_Flag,color,size) values ('BR2',@p0,'Scarf','0','Red','M')", bc)
        Dim sid = CDec(CloudQuery("select id from Stock where Barcode=@p0", bc).Rows(0)(0))
        For Each oid In {1001, 1002}
            CloudExec("insert into Order_Details (Tenant,O_ID,Item_ID,Description,Price,Qty,Total_Price,Item_Discount,Final_Price,Category,Type,delete_flag,C_ID) values ('BR2',@p0,@p1,'Scarf',20,1,20,0,20,'P1','STOCK','0',@p2)", oid, sid, If(oid = 1001, cid, 0D))
        Next
        Ui.Run(Sub() b.T_Barcode.Text = bc)
        Assert.Empty(Ui.Click(b.B_Search))
        Assert.Equal(2, b.DG.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Ui.Run(Sub() b.T_Invoice_Number.Text = "1002")
        Assert.Empty(Ui.Click(b.B_Search))
        Assert.Equal(1, b.DG.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Ui.Run(Sub()
                   b.T_Invoice_Number.Text = ""
                   b.T_Client.Text = client
               End Sub)
        Assert.Empty(Ui.Click(b.B_Search))
        Assert.Equal(1, b.DG.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        ' The picked line's return is booked against its invoice, 1001.
        Ui.Run(Sub()
                   SelectRow(b.DG, 0)
                   Ui.Raise(b, "DG_CellContentClick", b.DG, New DataGridViewCellEventArgs(0, 0))
               End Sub)
        Assert.Equal("1001", b.I_ID)
        ' Submitted for a client here, picked in the lookup, the return stores no weight or cost the
        ' branch's line lacks.
        Dim here = Unique("CRL"), hereId = NewClient(here)
        Ui.Click(b.BP_Button1)
        Ui.PickInLookUp(here)
        Assert.Equal(CStr(hereId), b.Client_ID)
        Assert.Contains("Return Successfully Completed", Ui.Click(b.Button2))
        Dim line = Db.Query("select Weight_Gold,Total_Cost,Final_Price from Order_Return_Details where Return_number=@p0", b.Return_Number).Rows(0)
        Assert.Equal({0D, 0D, 20D}, {CDec(line(0)), CDec(line(1)), CDec(line(2))})
    End Sub

    ' A box of 12 sold by the piece: the pieces/boxes screen turns 6 pieces into half a box.
    <Fact>
    Public Sub B1_BoxItem_SoldInPieces_ThroughThePiecesOrBoxesScreen()
        Dim client = Unique("BoxClient")
        NewClient(client)
        Dim token = Unique("Tea")
        NewPicture(NewStock(token & "P", token & " bag", 50, 2, 1), 20, 30)
        Dim box = NewStock(token & "X", token & " box", 10, 24, 12, 0, "box", 12)
        NewPicture(box, 30, 20)
        Dim f = OpenSale(client)
        ' A description search lists both, with their stored pictures where "Images Location" is
        ' spelt "lOCAL"; the box is picked in the list.
        Dim restore = ChangeSettings("Images Location", "lOCAL")
        Ui.Run(Sub()
                   f.T_Item_Qty.Text = ""
                   f.T_Barcode.Text = ""
                   f.T_Description.Text = token
                   f.B_Search.PerformClick()
               End Sub)
        restore()
        Assert.Equal(2, f.DG_Main.Rows.Count)
        Dim boxRow = f.DG_Main.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(6).Value.ToString.EndsWith("box"))
        Assert.Equal(New Drawing.Size(30, 20), Assert.IsAssignableFrom(Of Drawing.Image)(boxRow.Cells(1).Value).Size)
        Ui.Run(Sub()
                   f.T_Item_Qty.Text = "6"
                   SelectRow(f.DG_Main, boxRow.Index)
                   Ui.Raise(f, "DG_Main_CellContentClick", f.DG_Main, New DataGridViewCellEventArgs(0, boxRow.Index))
               End Sub)
        Dim pc = Forms.Frm_Operations_PC_BOX_Decision
        Assert.True(pc.Visible)
        Assert.Equal("box", pc.T_UOM.Text)
        Assert.Equal("6", pc.T_QTY_Ordered.Text)
        ' Nothing is sold until the choice is made.
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Order_Details where O_ID=@p0 and O_Date=@p1", f.O_ID, CDate(f.Entry_date))))
        Ui.Run(Sub()
                   pc.RB_PIECES.Checked = True
                   pc.B_Select.PerformClick()
               End Sub)
        Dim lines = Db.Query("select Qty,final_price,UOM from Order_Details where O_ID=@p0 and O_Date=@p1", f.O_ID, CDate(f.Entry_date))
        Assert.Equal(1, lines.Rows.Count)
        Assert.Equal(0.5D, CDec(lines.Rows(0)("Qty")))
        Assert.Equal(12D, CDec(lines.Rows(0)("final_price")))
        Assert.Equal("box", lines.Rows(0)("UOM").ToString)
        Assert.Equal(9.5D, CDec(Db.Scalar("select QTY from Stock where id=@p0", box)))

        ' With no quantity typed, Pieces sells one piece; a box without a pack size sells none by the piece.
        Dim noPack = NewStock(token & "Z", token & " crate", 10, 24, 12, 0, "box", 0)
        For Each item In {" box", " crate"}
            Ui.Run(Sub()
                       f.T_Item_Qty.Text = ""
                       f.T_Description.Text = token
                       f.B_Search.PerformClick()
                   End Sub)
            Dim row = f.DG_Main.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(6).Value.ToString.EndsWith(item))
            Ui.Run(Sub()
                       SelectRow(f.DG_Main, row.Index)
                       Ui.Raise(f, "DG_Main_CellContentClick", f.DG_Main, New DataGridViewCellEventArgs(0, row.Index))
                   End Sub)
            pc = Forms.Frm_Operations_PC_BOX_Decision
            Assert.Equal("", pc.T_QTY_Ordered.Text)
            Dim msgs = Ui.Run(Sub()
                                  pc.RB_PIECES.Checked = True
                                  pc.B_Select.PerformClick()
                              End Sub)
            If item = " crate" Then Assert.Contains(msgs, Function(m) m.StartsWith("Qty in Pack is mandatory"))
            If item = " crate" Then Ui.Run(Sub() pc.Close())
        Next
        lines = Db.Query("select Qty,Item_ID from Order_Details where O_ID=@p0 and O_Date=@p1 order by ID", f.O_ID, CDate(f.Entry_date))
        Assert.Equal(2, lines.Rows.Count)
        Assert.Equal(0.08D, Math.Round(CDec(lines.Rows(1)("Qty")), 2))
        Assert.Equal(box, CDec(lines.Rows(1)("Item_ID")))
        Assert.Equal(10D, CDec(Db.Scalar("select QTY from Stock where id=@p0", noPack)))
    End Sub

End Class
