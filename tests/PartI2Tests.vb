' Part I (2 of 2): the repair-order, purchase-order, stock (report, trace, expiry, items sold, summary), invoice
' returns, adjustments, cancelled appointments, reservations log, branch transfers, client sessions and helpers
' reminders reports, each run from Frm_Main over a date range that holds rows and one that holds none.
Imports System.Data.SqlClient
Imports System.Reflection

Public Class PartI2Tests

#Region "Helpers"

    Private Shared Function NewClient(name As String) As String
        Exec("insert into Clients (Name,Mobile,Email,address,MOF,Room,Remarks,Code,Fidelity_Discount,Account_Balance,Sessions,Delete_Flag) values (@p0,'03444555','','Beirut','','','',@p0,'0',0,0,'0')", name)
        Return Db.Scalar("select max(ID) from Clients where Name=@p0", name).ToString()
    End Function

    Private Shared Function NewSupplier(name As String) As String
        Exec("insert into Suppliers (Name,Type,account_balance,Phone,mobile,email,address,Active_Date,remarks,MOF,delete_Flag) values (@p0,'Supplier',0,'01','03999888','','Beirut',GETDATE(),'','','0')", name)
        Return Db.Scalar("select max(ID) from Suppliers where Name=@p0", name).ToString()
    End Function

    ''' <summary>A stock item as Stock Update keeps it (supplier, category, min qty, entry date).</summary>
    Private Shared Function NewStock(barcode As String, category As String, supplier As String, qty As Decimal, minQty As Decimal, cost As Decimal, price As Decimal, entry As DateTime) As String
        Exec("insert into Stock (S_ID,Barcode,Description,Category,QTY,delete_Flag,Entry_Date,Cost_Price_USD,Cost_Price_LBP,Cost_Price_EUR,Cost_Price_Additional,Selling_Price_USd,Selling_Price_LBP,Selling_Price_EUR,Warehouse,UOM,QTY_PACK,Expiry_Flag,Sale_Discount,General1,General2,General3,General4,Choice,Choice2,Brand,Min_Qty,QTY_Ordered,P_ID,Image_File_Name,Image_File_Directory) " &
             "values (@p0,@p1,@p1,@p2,@p3,'0',@p4,@p5,0,0,0,@p6,0,0,'Main','pc',1,'0',0,'Red','L','','','','','PartI2Brand',@p7,0,0,'','')",
             supplier, barcode, category, qty, entry, cost, price, minQty)
        Return Db.Scalar("select max(id) from Stock where Barcode=@p0", barcode).ToString()
    End Function

    Private Shared Sub EnsureMain()
        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) Not TypeOf x Is POS.Frm_Main AndAlso Not TypeOf x Is POS.Frm_Login AndAlso x.Visible).ToList()
            Ui.Run(Sub() f.Close())
        Next
        If Not Forms.Frm_Main.Visible Then Ui.OpenMain("2")
    End Sub

    Private Shared Sub Raise(form As Object, handler As String, ParamArray args() As Object)
        Dim m = form.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance)
        Ui.Run(Sub() m.Invoke(form, args))
    End Sub

    Private Shared Sub Range(from As DateTimePicker, [to] As DateTimePicker, d1 As Date, d2 As Date)
        Ui.Run(Sub()
                   from.Value = d1
                   [to].Value = d2
               End Sub)
    End Sub

    ''' <summary>The values of one column of a grid's data rows.</summary>
    Private Shared Function Col(dg As DataGridView, column As Object) As List(Of String)
        Dim l As New List(Of String)
        For Each r As DataGridViewRow In dg.Rows
            If r.IsNewRow Then Continue For
            Dim v = If(TypeOf column Is Integer, r.Cells(CInt(column)).Value, r.Cells(CStr(column)).Value)
            l.Add(If(v Is Nothing, "", v.ToString()))
        Next
        Return l
    End Function

    ''' <summary>Runs an action while the main form's General1 caption (a column title) holds an apostrophe.</summary>
    Private Shared Sub ApostropheCaption(action As Action)
        Dim caption = Forms.Frm_Main.General1
        Forms.Frm_Main.General1 = "MEN'S SIZE"
        Try
            action()
        Finally
            Forms.Frm_Main.General1 = caption
        End Try
    End Sub

    ''' <summary>Runs an action with a euro rate of 1.5 on a machine whose decimal mark is a comma (fr-FR).</summary>
    Private Shared Sub CommaDecimalRate(action As Action)
        Dim rate = Forms.Frm_Main.EURO_RATE_BUY
        Forms.Frm_Main.EURO_RATE_BUY = 1.5
        Try
            InCulture("fr-FR", Function()
                                   action()
                                   Return 0
                               End Function)
        Finally
            Forms.Frm_Main.EURO_RATE_BUY = rate
        End Try
    End Sub

    Private Shared Function DataRows(dg As DataGridView) As Integer
        Return dg.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow)
    End Function

    Private Shared Sub Shot(name As String)
        Ui.Pump(300)
        Ui.Screenshot("/tmp/parti2_" & name & ".png")
    End Sub

#End Region

#Region "I10 repair orders, I12 purchase orders"

    <Fact>
    Public Sub I10_RepairOrders_ListsTheFinishedOrdersOfTheRange_WithTotals_AndTheirDetails()
        Dim d As New Date(2047, 2, 3)
        Dim client = Unique("RC")
        Dim cid = NewClient(client)
        Dim sup = NewSupplier(Unique("RS"))
        Dim ids As New List(Of String)
        For Each v In {New Object() {"Watch strap", 90D, 150D, "Finished"}, New Object() {"Ring resize", 20D, 50D, "Finished"}, New Object() {"Chain", 5D, 9D, "In Progress"}}
            Exec("insert into Product (Entry_Date,Client_ID,C_ID,Ref_Number,Qty,Description,Status,Last_Modified,Last_Modified_By,Delete_Flag,Type,Total_Cost_Price,Total_Selling_Price,Counter,Employee) values (@p0,@p1,@p1,'R1',1,@p2,@p3,@p0,'ADMIN','0','Repair Order',@p4,@p5,1,'ADMIN')",
                 d.AddHours(10), cid, v(0), v(3), v(1), v(2))
            ids.Add(Db.Scalar("select max(ID) from Product where Description=@p0 and Client_ID=@p1", v(0), cid).ToString())
        Next
        Exec("insert into Product_Details (P_ID,S_ID,Type,Type_Service,Start_Date,Status,Item_Cost_Price,Item_Selling_Price,Finish_Date,Delete_Flag,Description,product) values (@p0,@p1,'Repair','Polish',@p2,'Finished',90,150,@p2,'0','Strap polish','Watch')", ids(0), sup, d)

        EnsureMain()
        Ui.Click(Forms.Frm_Main.MI_Reports_Repair_Orders)
        Dim f = Forms.Frm_Reports_Maintenance_Sepcial_Orders
        Assert.True(f.Visible)
        Range(f.DTP_From, f.DTP_TO, d, d)
        Assert.Empty(Ui.Click(f.Button5))
        Assert.Equal({"Ring resize", "Watch strap"}, Col(f.DG, "Description").OrderBy(Function(x) x).ToArray())
        Assert.Equal(200D, CDec(f.T_Total_USD.Text))
        Assert.Equal(110D, CDec(f.T_Total_Cost.Text))
        Assert.Equal(90D, CDec(f.T_Total_Revenue.Text))

        ' The order number wins over the name box; the name box finds by client name.
        Ui.Run(Sub() f.T_SO_Reference.Text = ids(1))
        Ui.Click(f.Button5)
        Assert.Equal({"Ring resize"}, Col(f.DG, "Description").ToArray())
        Ui.Run(Sub()
                   f.T_SO_Reference.Text = ""
                   f.T_Name_Mobile.Text = client.Substring(2)
               End Sub)
        Ui.Click(f.Button5)
        Assert.Equal(2, DataRows(f.DG))

        ' The Select button of a row shows that order's works.
        Dim row = Col(f.DG, "ID").IndexOf(ids(0))
        Ui.Run(Sub()
                   f.DG.ClearSelection()
                   f.DG.Rows(row).Selected = True
               End Sub)
        Raise(f, "DG_CellContentClick", f.DG, New DataGridViewCellEventArgs(0, row))
        Assert.Equal({"Strap polish"}, Col(f.DG_Details, "Description").ToArray())
        Shot("repair_orders")

        ' A day with none.
        Ui.Run(Sub() f.T_Name_Mobile.Text = "")
        Range(f.DTP_From, f.DTP_TO, d.AddDays(1), d.AddDays(2))
        Ui.Click(f.Button5)
        Assert.Equal(0, DataRows(f.DG))
        Assert.Equal(0D, CDec(f.T_Total_USD.Text))
        Ui.Click(f.Button1)
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Public Sub I12_PurchaseOrders_BySupplier_ShowsTheirItems_AndQueuesOneBarcodeLabelPerPiece()
        Dim d As New Date(2047, 3, 4)
        Dim supplier = Unique("POS")
        Dim sid = NewSupplier(supplier)
        Dim other = NewSupplier(Unique("POO"))
        Dim po = CInt(Db.Scalar("select isnull(max(PO_ID),0)+1 from Purchase_Order"))
        Exec("insert into Purchase_Order (PO_ID,Entry_Date,PO_Type,Modified_By,delete_flag,S_ID,Supplier_Invoice,Total_Cost_Price,Warehouse,Exchange_Rate) values (@p0,@p1,'Stock','ADMIN','0',@p2,'INV-7',300,'Main',2)", po, d.AddHours(9), sid)
        Exec("insert into Purchase_Order (PO_ID,Entry_Date,PO_Type,Modified_By,delete_flag,S_ID,Supplier_Invoice,Total_Cost_Price,Warehouse,Exchange_Rate) values (@p0,@p1,'Stock','ADMIN','0',@p2,'INV-8',40,'Main',2)", po + 1, d.AddHours(11), other)
        For Each it In {New Object() {Unique("PB1"), "Scarf", 2D}, New Object() {Unique("PB2"), "Gloves", 3D}}
            Exec("insert into Purchase_Order_Details (PO_ID,Barcode,S_ID,Description,Category,Brand,General1,General2,General3,General4,Choice,Choice2,QTY,Cost_Price_Usd,Cost_Price_LBP,Cost_Price_EUR,Selling_Price_USd,Selling_Price_LBP,Selling_Price_EUR,delete_flag,warehouse) values (@p0,@p1,@p2,@p3,'General','','','','','','','',@p4,10,0,0,25,0,0,'0','Main')",
                 po, it(0), sid, it(1), it(2))
        Next

        EnsureMain()
        Ui.Click(Forms.Frm_Main.PurchaseOrderToolStripMenuItem)
        Dim f = Forms.Frm_Reports_Purchase_Orders
        Assert.True(f.Visible)
        Range(f.DTP_From, f.DTP_TO, d, d)
        Ui.Click(f.B_Load_Report)
        Assert.Equal(2, DataRows(f.DG))
        Assert.Equal(340D, CDec(f.T_Total_Cost_Price.Text))
        Assert.Equal(680D, CDec(f.T_Total_Cost_Price_Equivalent.Text))

        Ui.Run(Sub() f.CB_Supplier.Text = supplier)
        Ui.Click(f.B_Load_Report)
        Assert.Equal({po.ToString()}, Col(f.DG, "PO_ID").ToArray())
        Assert.Equal(300D, CDec(f.T_Total_Cost_Price.Text))

        Ui.Run(Sub()
                   f.DG.ClearSelection()
                   f.DG.Rows(0).Selected = True
               End Sub)
        Raise(f, "DG_CellContentClick", f.DG, New DataGridViewCellEventArgs(0, 0))
        Assert.Equal({"Gloves", "Scarf"}, Col(f.DG_Details, "Description").OrderBy(Function(x) x).ToArray())
        Shot("purchase_orders")

        ' Print all barcodes: one label per piece, 2 + 3, priced from the selling price.
        Ui.Click(f.Button2)
        Dim labels = Db.Query("select Description,Price from Z_Barcode")
        Assert.Equal(5, labels.Rows.Count)
        Assert.Equal(3, labels.Select("Description='Gloves'").Length)
        Assert.Equal("25", labels.Rows(0)("Price").ToString())
        Assert.True(Forms.PrintJobStatusMonitor.Visible)
        Ui.Run(Sub() Forms.PrintJobStatusMonitor.Close())

        ' A range with none.
        Range(f.DTP_From, f.DTP_TO, d.AddDays(1), d.AddDays(1))
        Ui.Click(f.B_Load_Report)
        Assert.Equal(0, DataRows(f.DG))
        Assert.Equal(0D, CDec(f.T_Total_Cost_Price.Text))

        ' Under "Multiply", an order whose rate is 0 is listed too.
        Exec("insert into Purchase_Order (PO_ID,Entry_Date,PO_Type,Modified_By,delete_flag,S_ID,Supplier_Invoice,Total_Cost_Price,Warehouse,Exchange_Rate) values (@p0,@p1,'Stock','ADMIN','0',@p2,'INV-9',50,'Main',0)", po + 2, d.AddDays(2), sid)
        Dim restore = ChangeSettings("Currency Control", "Multiply")
        Try
            Range(f.DTP_From, f.DTP_TO, d.AddDays(2), d.AddDays(2))
            Ui.Click(f.B_Load_Report)
            Assert.Equal(1, DataRows(f.DG))
        Finally
            restore()
        End Try
        Ui.Click(f.Button1)
    End Sub

    <Fact>
    Public Sub I12_I19_TodaysPurchaseOrderAndAdjustment_MadeOnTheirScreens_AreReported()
        EnsureMain()
        If Forms.Frm_Main.DAY_FLAG <> 1 Then Ui.Click(Forms.Frm_Main.MI_Start_Day)
        If CInt(Db.Scalar("select count(*) from Setup_warehouses where Warehouse='Main'")) = 0 Then
            Exec("insert into Setup_warehouses (Warehouse,Account,Account_Cheques,Account_Secondary,Account_USD,Delete_Flag) values ('Main',0,0,0,0,'0')")
        End If
        Dim cat = Unique("PCat")
        Exec("insert into Setup_Category (Item_Category,VAT,delete_Flag) values (@p0,0,'0')", cat)
        Dim supplier = Unique("PSup")
        Dim sid = NewSupplier(supplier)

        ' Operations > New Purchase Order: two lines, saved.
        Ui.Click(Forms.Frm_Main.NewPurchaseOrderToolStripMenuItem1)
        Dim po = Forms.Frm_Operations_Purchase_Order
        Dim poId = po.T_PO_ID.Text
        po.S_ID = sid
        For Each l In {New String() {Unique("PX"), "Shawl", "4", "5", "9"}, New String() {Unique("PY"), "Belt", "1", "3", "8"}}
            Ui.Run(Sub()
                       po.T_Barcode.Text = l(0)
                       po.CB_Category.SelectedIndex = -1
                       po.CB_Category.Text = cat
                       po.T_Description.Text = l(1)
                       po.T_QTY.Text = l(2)
                       po.T_Cost_Price_Usd.Text = l(3)
                       po.T_Selling_Price_USD.Text = l(4)
                       po.B_Add.PerformClick()
                   End Sub)
        Next
        Assert.Contains("Purchase Order successfully saved", Ui.Click(po.B_Save1))
        Ui.Run(Sub() po.Close())

        ' Accounts > Adjustment: a client credited 7.
        Dim client = Unique("PAdj")
        NewClient(client)
        Ui.Click(Forms.Frm_Main.AdjustmentNewToolStripMenuItem)
        Dim adj = Forms.Frm_Operations_Adjustments_New
        Ui.Run(Sub() adj.CB_Type.Text = "Client")
        Ui.Click(adj.BP_Load)
        PickInLookUp(client)
        Assert.Equal(client, adj.T_Name.Text)
        Assert.Contains("Adjustment Saved Successfully", Ui.Run(Sub()
                                                                    adj.RB_CR.Checked = True
                                                                    adj.T_Amount.Text = "7"
                                                                    adj.T_Reason.Text = "Goodwill " & client
                                                                    adj.B_Save_Close.PerformClick()
                                                                End Sub))

        ' The purchase orders report, today, for that supplier.
        Ui.Click(Forms.Frm_Main.PurchaseOrderToolStripMenuItem)
        Dim f = Forms.Frm_Reports_Purchase_Orders
        Range(f.DTP_From, f.DTP_TO, Today, Today)
        Ui.Run(Sub() f.CB_Supplier.Text = supplier)
        Ui.Click(f.B_Load_Report)
        Assert.Equal({poId}, Col(f.DG, "PO_ID").ToArray())
        Assert.Equal(23D, CDec(f.T_Total_Cost_Price.Text))
        Ui.Run(Sub()
                   f.DG.ClearSelection()
                   f.DG.Rows(0).Selected = True
               End Sub)
        Raise(f, "DG_CellContentClick", f.DG, New DataGridViewCellEventArgs(0, 0))
        Assert.Equal({"Belt", "Shawl"}, Col(f.DG_Details, "Description").OrderBy(Function(x) x).ToArray())
        Ui.Click(f.Button1)

        ' The adjustments report, today.
        Ui.Click(Forms.Frm_Main.AdjustmentToolStripMenuItem)
        Dim r = Forms.Frm_Reports_Adjustments
        Range(r.DTP_From, r.DTP_TO, Today, Today)
        Ui.Click(r.B_Search)
        Dim i = Col(r.DG, "Name").IndexOf(client)
        Assert.True(i >= 0)
        Assert.Equal(7D, CDec(r.DG("Credit", i).Value))
        Assert.Equal("Goodwill " & client, r.DG("Adjustment Reason", i).Value.ToString())
        Ui.Click(r.B_Close)
    End Sub

    <Fact>
    Public Sub I19_Adjustment_TypeChangedAfterTheLookup_AsksForTheAccountAgain()
        EnsureMain()
        Dim client = Unique("PAdj")
        Dim cid = NewClient(client)
        Ui.Click(Forms.Frm_Main.AdjustmentNewToolStripMenuItem)
        Dim adj = Forms.Frm_Operations_Adjustments_New
        Ui.Run(Sub() adj.CB_Type.Text = "Client")
        Ui.Click(adj.BP_Load)
        PickInLookUp(client)
        ' A lone period is no amount.
        Assert.Contains("Amount is mandatory", Ui.Run(Sub()
                                                          adj.RB_DR.Checked = True
                                                          adj.T_Amount.Text = "."
                                                          adj.T_Reason.Text = "Switched " & client
                                                          adj.B_Save_Close.PerformClick()
                                                      End Sub))
        ' The client picked does not stand for a supplier account.
        Ui.Run(Sub() adj.CB_Type.SelectedIndex = adj.CB_Type.Items.IndexOf("Account"))
        Assert.Contains("Account is mandatory", Ui.Run(Sub()
                                                           adj.T_Amount.Text = "5"
                                                           adj.B_Save_Close.PerformClick()
                                                       End Sub))
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Adjustments where Reason=@p0", "Switched " & client)))
        Assert.Equal(0D, CDec(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))
        Ui.Answers.Enqueue(DialogResult.Yes)
        Ui.Click(adj.B_CLOSE)
    End Sub

#End Region

#Region "I13 stock report, I14 stock trace, I15 expiry log, I16 items sold, I17 stock summary"

    <Fact>
    Public Sub I13_StockReport_ByCategory_BelowMinimum_AndPrinted()
        Dim d As New Date(2047, 4, 5)
        Dim cat = Unique("SCat")
        Exec("insert into Setup_Category (Item_Category,VAT,delete_Flag) values (@p0,0,'0')", cat)
        Dim supplier = Unique("SSup")
        Dim sid = NewSupplier(supplier)
        Dim a = Unique("SA"), b = Unique("SB"), c = Unique("SC")
        NewStock(a, cat, sid, 2, 5, 10, 30, d.AddHours(8))     ' below its minimum
        NewStock(b, cat, sid, 8, 5, 4, 6, d.AddHours(9))
        NewStock(c, cat, sid, 1, 0, 1, 2, d.AddHours(10))      ' no minimum

        EnsureMain()
        Ui.Click(Forms.Frm_Main.StockReportToolStripMenuItem)
        Dim f = Forms.Frm_Reports_Stock
        Assert.True(f.Visible)
        Assert.Contains(cat, f.CB_Category.Items.Cast(Of Object).Select(Function(x) x.ToString()))
        Range(f.DTP_From, f.DTP_TO, d, d)
        Ui.Run(Sub()
                   f.CB_ALL_DATES.Checked = False
                   f.CB_Category.Text = cat
               End Sub)
        Assert.Empty(Ui.Click(f.B_Load))
        Assert.Equal({a, b, c}, Col(f.DG, "Barcode").ToArray())
        Assert.Equal(11D, CDec(f.T_Count.Text))
        Assert.Equal(53D, CDec(f.T_TOTAL_COST.Text))          ' 2*10 + 8*4 + 1*1
        Assert.Equal(110D, CDec(f.T_TOTAL_Selling.Text))      ' 2*30 + 8*6 + 1*2
        Assert.Equal(57D, CDec(f.T_Total_Revenue.Text))
        ApostropheCaption(Sub() Assert.Empty(Ui.Click(f.B_Load)))
        Assert.Equal({a, b, c}, Col(f.DG, "Barcode").ToArray())
        CommaDecimalRate(Sub() Assert.Empty(Ui.Click(f.B_Load)))
        Assert.Equal({a, b, c}, Col(f.DG, "Barcode").ToArray())
        ' Where "Images Location" is spelt "lOCAL", each line shows its item's stored picture. A line
        ' without one (b), and an item as Move PO to Stock adds it (a: no Cost_Price_Additional, so no
        ' TOTAL COST), still count in the totals.
        For Each bc In {a, c}
            NewPicture(CDec(Db.Scalar("select id from Stock where Barcode=@p0", bc)), 24, 16)
        Next
        Exec("update Stock set Cost_Price_Additional=NULL where Barcode=@p0", a)
        Dim restore = ChangeSettings("Images Location", "lOCAL")
        Ui.Click(f.B_Load)
        restore()
        Exec("update Stock set Cost_Price_Additional=0 where Barcode=@p0", a)
        Assert.Equal(New Drawing.Size(24, 16), CType(f.DG(0, 0).Value, Drawing.Image).Size)
        Assert.Equal(11D, CDec(f.T_Count.Text))
        Assert.Equal(33D, CDec(f.T_TOTAL_COST.Text))          ' 8*4 + 1*1
        Assert.Equal(110D, CDec(f.T_TOTAL_Selling.Text))
        Shot("stock_report")

        ' Qty <= needs a number.
        Ui.Run(Sub()
                   f.RB_QTY_Less_1.Checked = True
                   f.T_NUM.Text = ""
               End Sub)
        Assert.Contains("QTY is Mandatory", Ui.Click(f.B_Load))
        ' A quantity that is not a number fails each load, and the loads after it still work.
        Ui.Run(Sub() f.T_NUM.Text = "two")
        For Each btn In {f.B_Load, f.B_Load_Per_Category, f.B_Load_Per_Brand}
            Assert.ThrowsAny(Of Exception)(Sub() Ui.Click(btn))
        Next
        Ui.Run(Sub() f.T_NUM.Text = "2")
        Ui.Click(f.B_Load)
        Assert.Equal({a, c}, Col(f.DG, "Barcode").ToArray())

        ' Below minimum leaves out items with no minimum.
        Ui.Run(Sub()
                   f.RB_Qty_All.Checked = True
                   f.CB_Minimum_Qty.Checked = True
               End Sub)
        Ui.Click(f.B_Search)
        Assert.Equal({a}, Col(f.DG, "Barcode").ToArray())

        ' Print: the rows on screen go to Z_Stock and the report.
        Ui.Run(Sub() f.CB_Minimum_Qty.Checked = False)
        Ui.Click(f.B_Load)
        Ui.Click(f.B_Print)
        Assert.Equal({a, b, c}, Db.Query("select Barcode from Z_Stock").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString().Trim()).ToArray())
        Dim pr = Forms.Frm_Print_Stock
        Assert.True(pr.Visible)
        Assert.Equal(3, ViewerRows(pr).Count)
        Assert.Contains(ViewerRows(pr), Function(r) r.Contains(b) AndAlso r.Contains("Red"))
        Shot("stock_print")
        Ui.Run(Sub() pr.Close())
        Ui.Click(f.Button1)
        Assert.Equal(3, ViewerRows(Forms.Frm_Print_Stock_Qty).Count)
        Ui.Run(Sub() Forms.Frm_Print_Stock_Qty.Close())

        ' Per category and per brand: one line with the total quantity and cost.
        Ui.Click(f.B_Load_Per_Category)
        Assert.Equal({cat}, Col(f.DG, "Category").ToArray())
        Assert.Equal(11D, CDec(Col(f.DG, "Total QTY")(0)))
        Assert.Equal(53D, CDec(Col(f.DG, "TOTAL COST")(0)))
        Ui.Click(f.B_Load_Per_Brand)
        Assert.Equal({"PartI2Brand"}, Col(f.DG, "Brand").ToArray())
        Assert.Equal(11D, CDec(Col(f.DG, "Total QTY")(0)))

        ' By supplier: picking a supplier keeps only its items.
        Dim sd = Unique("SD")
        Dim other = NewStock(sd, cat, NewSupplier(Unique("SOther")), 3, 0, 1, 1, d.AddHours(11))
        Ui.Run(Sub() f.CB_Supplier.Text = supplier)
        Ui.Click(f.B_Load)
        Assert.Equal({a, b, c}, Col(f.DG, "Barcode").ToArray())
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Stock where id=@p0 and Category=@p1", other, cat)))
        ' Erasing the supplier lists every supplier's items again.
        Ui.Run(Sub() f.CB_Supplier.Text = "")
        Ui.Click(f.B_Load)
        Assert.Equal({a, b, c, sd}, Col(f.DG, "Barcode").ToArray())

        ' A day with none.
        Range(f.DTP_From, f.DTP_TO, d.AddDays(1), d.AddDays(1))
        Ui.Click(f.B_Load)
        Assert.Equal(0, DataRows(f.DG))
        Assert.Equal(0D, CDec(f.T_Count.Text))
        Ui.Run(Sub() f.Close())
    End Sub

    <Fact>
    Public Sub I13_MinimumQtyCounter_CountsItemsBelowTheirMinimum_AndOpensTheReportFiltered()
        Dim sid = NewSupplier(Unique("MSup"))
        Dim a = Unique("MA")
        EnsureMain()
        Dim before = CInt(Db.Scalar("select count(ID) from Stock where delete_Flag='0' and QTY < Min_Qty and Min_Qty <> 0"))
        NewStock(a, "General", sid, 1, 4, 1, 2, Now)
        Ui.Run(Sub() Forms.Frm_Main.Load_All_Counters())
        Assert.Equal("Minimum Qty: " & (before + 1), Forms.Frm_Main.L_General_2.Text)
        Raise(Forms.Frm_Main, "L_General_2_DoubleClick", Forms.Frm_Main.L_General_2, EventArgs.Empty)
        Dim f = Forms.Frm_Reports_Stock
        Assert.True(f.Visible)
        Assert.True(f.CB_Minimum_Qty.Checked)
        Ui.Run(Sub() f.CB_ALL_DATES.Checked = True)
        Ui.Click(f.B_Load)
        Assert.Contains(a, Col(f.DG, "Barcode"))
        Ui.Run(Sub() f.Close())
    End Sub

    <Fact>
    Public Sub I14_StockTrace_ListsTheItemsMovements_ByBarcodeAndSource()
        Dim d As New Date(2047, 5, 6)
        Dim bc = Unique("TR")
        For Each m In {New Object() {5D, "Purchase Order", 8}, New Object() {-2D, "Sale", 12}}
            Exec("insert into Stock_Trace (Warehouse,Barcode,Description,Category,General1,General2,General3,General4,Choice,Choice2,QTY,Cost_Price_Usd,Cost_Price_LBP,Cost_Price_Eur,Cost_Price_Additional,Selling_Price_USd,Selling_Price_LBP,Selling_Price_Eur,P_ID,Entry_Date,Last_Modified,Last_Modified_by,Delete_Flag,Source,UOM,Client,Brand) values ('Main',@p0,'Trace item','General','','','','','','',@p1,4,0,0,0,9,0,0,0,@p2,@p2,'ADMIN','0',@p3,'pc','','')",
                 bc, m(0), d.AddHours(CInt(m(2))), m(1))
        Next
        EnsureMain()
        Ui.Click(Forms.Frm_Main.StockTraceReportToolStripMenuItem)
        Dim f = Forms.Frm_Reports_Stock_Trace
        Assert.True(f.Visible)
        Range(f.DTP_From, f.DTP_TO, d, d)
        Ui.Run(Sub()
                   f.CB_ALL_DATES.Checked = False
                   f.T_Barcode.Text = bc
               End Sub)
        Assert.Empty(Ui.Click(f.B_Search))
        Assert.Equal({"Purchase Order", "Sale"}, Col(f.DG, "SOURCE").ToArray())
        Assert.Equal({"20", "-8"}, Col(f.DG, "TOTAL COST").Select(Function(x) CDec(x).ToString("0")).ToArray())
        Shot("stock_trace")
        Ui.Run(Sub() f.CB_Source.Text = "Sale")
        Ui.Click(f.B_Search)
        Assert.Equal({"Sale"}, Col(f.DG, "SOURCE").ToArray())
        Range(f.DTP_From, f.DTP_TO, d.AddDays(1), d.AddDays(1))
        Ui.Click(f.B_Search)
        Assert.Equal(0, DataRows(f.DG))
        Ui.Click(f.B_CLOSE)
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Public Sub I15_StockExpiryLog_BalancesAndMovements_AndTheExpiryCounter()
        Dim d As New Date(2047, 6, 7)
        Dim bc = Unique("EX")
        Exec("insert into Stock (Barcode,Description,Category,QTY,delete_Flag,Entry_Date,Warehouse,Min_Qty) values (@p0,@p1,'General',7,'0',getdate(),'Main',0)", bc, bc & " serum")
        Exec("insert into Stock_Expiry_Balances (Warehouse,Barcode,Balance,Expiry_Date,Modified_By,Last_Modified) values ('Main',@p0,7,@p1,'ADMIN',getdate())", bc, d)
        Exec("insert into Stock_Expiry_Balances (Warehouse,Barcode,Balance,Expiry_Date,Modified_By,Last_Modified) values ('Main',@p0,0,@p1,'ADMIN',getdate())", bc, d.AddHours(1))
        Exec("insert into Stock_Expiry_Trace (Expiry_Date,Warehouse,Entry_Date,Barcode,Functionality,Qty,Balance_Before,Balance_After,Modified_By,Source) values (@p0,'Main',getdate(),@p1,'Add',7,0,7,'ADMIN','Stock Order')", d, bc)

        EnsureMain()
        Ui.Click(Forms.Frm_Main.StockExpiryLogToolStripMenuItem)
        Dim f = Forms.Frm_Reports_Stock_Expiry_Log
        Assert.True(f.Visible)
        Range(f.DTP_From, f.DTP_TO, d, d)
        Ui.Run(Sub()
                   f.CB_ALL_DATES.Checked = False
                   f.CB_Available_Items.Checked = False
                   f.T_Description.Text = bc
               End Sub)
        Assert.Empty(Ui.Click(f.B_Search))
        Assert.Equal(2, DataRows(f.DG))
        Ui.Run(Sub() f.CB_Available_Items.Checked = True)
        Ui.Click(f.B_Search)
        Assert.Equal({"7"}, Col(f.DG, "Balance").Select(Function(x) CDec(x).ToString("0")).ToArray())
        Ui.Click(f.Button1)
        Assert.Equal({"Add"}, Col(f.DG, "Functionality").ToArray())
        Shot("expiry_log")
        Range(f.DTP_From, f.DTP_TO, d.AddDays(1), d.AddDays(1))
        Ui.Click(f.B_Search)
        Assert.Equal(0, DataRows(f.DG))
        Ui.Run(Sub() f.Close())

        ' The Stock_Expiry counter: barcodes with a balance expiring within 10 days, overdue ones included.
        Dim restore = ChangeSettings("Main Screen Counter General1", "Stock_Expiry")
        Try
            Dim n = Db.Query("select distinct barcode from Stock_Expiry_Trace where Balance_After > 0 and Expiry_Date <= @p0", Today.AddDays(10)).Rows.Count
            Ui.Run(Sub() Forms.Frm_Main.Load_All_Counters())
            Assert.Equal("Stock Expiry: " & n, Forms.Frm_Main.L_General_1.Text)
            Raise(Forms.Frm_Main, "L_General_1_DoubleClick", Forms.Frm_Main.L_General_1, EventArgs.Empty)
            Assert.True(Forms.Frm_Reports_Stock_Expiry_Log.Visible)
            Ui.Run(Sub() Forms.Frm_Reports_Stock_Expiry_Log.Close())
        Finally
            restore()
            Ui.Run(Sub() Forms.Frm_Main.Load_All_Counters())
        End Try
    End Sub

    <Fact>
    Public Sub I16_ItemsSold_ListsSalesLessReturns_ByCategory()
        Dim d As New Date(2047, 7, 8)
        Dim cat = Unique("ICat")
        Exec("insert into Setup_Category (Item_Category,VAT,delete_Flag) values (@p0,0,'0')", cat)
        Dim sid = NewSupplier(Unique("ISup"))
        Dim a = Unique("IA"), b = Unique("IB")
        Dim ida = NewStock(a, cat, sid, 10, 0, 2, 5, d), idb = NewStock(b, "General", sid, 10, 0, 2, 5, d)
        Dim cid = NewClient(Unique("IC"))
        Dim oid = CInt(Db.Scalar("select isnull(max(O_ID),0)+1 from Order_Main"))
        Dim at = d.AddHours(10).AddSeconds(oid Mod 60)
        Exec("insert into Order_Main (C_ID,O_ID,I_ID,O_Date,O_Status,Subtotal,discount,Total,delete_flag,Warehouse) values (@p0,@p1,@p1,@p2,'Closed',15,0,15,'0','Main')", cid, oid, at)
        For Each l In {New Object() {ida, a, 2D}, New Object() {idb, b, 1D}}
            Exec("insert into Order_Details (Warehouse,O_ID,O_Date,Item_id,Description,Price,Qty,Total_Price,final_price,Category,delete_flag,Barcode,C_ID) values ('Main',@p0,@p1,@p2,@p3,5,@p4,5,5,@p5,'0',@p3,@p6)", oid, at, l(0), l(1), l(2), cat, cid)
        Next
        ' A second order at the same moment (another counter) must not repeat these lines.
        Exec("insert into Order_Main (C_ID,O_ID,I_ID,O_Date,O_Status,Subtotal,discount,Total,delete_flag,Warehouse) values (@p0,@p1,@p1,@p2,'Closed',0,0,0,'0','Main')", cid, oid + 1, at)
        ' Order numbers start again each shift: the same O_ID on another day must not repeat them either.
        Exec("insert into Order_Main (C_ID,O_ID,I_ID,O_Date,O_Status,Subtotal,discount,Total,delete_flag,Warehouse) values (@p0,@p1,@p1,@p2,'Closed',0,0,0,'0','Main')", cid, oid, at.AddDays(-3))
        Dim odA = Db.Scalar("select ID from Order_Details where O_ID=@p0 and Item_id=@p1", oid, ida)
        Dim rn = CInt(Db.Scalar("select isnull(max(return_number),0)+1 from Order_return"))
        Exec("insert into Order_return (return_number,Invoice_Number,Entry_Date,C_ID,discount,Total,Warehouse) values (@p0,@p1,@p2,@p3,0,5,'Main')", rn, oid, d.AddHours(15), cid)
        Exec("insert into Order_return_details (return_number,Invoice_Number,Entry_Date,Description,Price,Qty,Total_Price,Item_Discount,final_price,Category,delete_flag,OD_ID,Item_ID,Barcode,Warehouse) values (@p0,@p1,@p2,@p3,5,1,5,0,5,@p4,'0',@p5,@p6,@p3,'Main')", rn, oid, d.AddHours(15), a, cat, odA, ida)

        EnsureMain()
        Ui.Click(Forms.Frm_Main.MI_Sold_Items)
        Dim f = Forms.Frm_Reports_Stock_Items_Sold
        Assert.True(f.Visible)
        Range(f.DTP_From, f.DTP_TO, d, d)
        Ui.Run(Sub() f.CB_Category.Text = cat)
        Assert.Empty(Ui.Click(f.B_Load_Details))
        Assert.Equal({"-1", "2"}, Col(f.DG, "Qty").Select(Function(x) CDec(x).ToString("0")).OrderBy(Function(x) x).ToArray())
        Assert.DoesNotContain(b, Col(f.DG, "Barcode"))
        Shot("items_sold")
        Ui.Run(Sub() f.CB_Category.Text = "")
        Ui.Click(f.B_Load_Details)
        Assert.Contains(b, Col(f.DG, "Barcode"))
        Ui.Run(Sub() f.T_Description.Text = a)
        Assert.Empty(Ui.Click(f.B_Load_Details))
        Assert.Equal({a, a}, Col(f.DG, "Barcode"))
        Ui.Run(Sub() f.T_Description.Text = "")
        Range(f.DTP_From, f.DTP_TO, d.AddDays(1), d.AddDays(1))
        Ui.Click(f.B_Load_Details)
        Assert.Equal(0, DataRows(f.DG))
        Ui.Click(f.B_CLOSE)
    End Sub

    <Fact>
    Public Sub I17_StockSummary_SumsEachItemsQuantity_InACategory()
        Dim cat = Unique("VCat")
        Exec("insert into Setup_Category (Item_Category,VAT,delete_Flag) values (@p0,0,'0')", cat)
        Dim sid = NewSupplier(Unique("VSup"))
        Dim a = Unique("VA")
        NewStock(a, cat, sid, 4, 0, 1, 1, Now)
        Exec("update Stock set Warehouse='Main' where Barcode=@p0", a)
        NewStock(a, cat, sid, 6, 0, 1, 1, Now)                 ' the same item in a second row (another warehouse)
        Exec("update Stock set Warehouse='Branch' where id=(select max(id) from Stock where Barcode=@p0)", a)

        EnsureMain()
        Ui.Click(Forms.Frm_Main.MI_Daily_Stock_Sumary_Report)
        Dim f = Forms.Frm_Reports_Stock_Summary_Validation
        Assert.True(f.Visible)
        Assert.Contains(cat, f.CB_Category.Items.Cast(Of Object).Select(Function(x) x.ToString()))
        Ui.Run(Sub() f.CB_Category.Text = cat)
        Assert.Empty(Ui.Click(f.B_Load_Details))
        Assert.Equal({a}, Col(f.DG, "Barcode").ToArray())
        Assert.Equal(10D, CDec(Col(f.DG, "Qty")(0)))
        Shot("stock_summary")
        Ui.Run(Sub() f.CB_Category.Text = Unique("NoSuchCat"))
        Ui.Click(f.B_Load_Details)
        Assert.Equal(0, DataRows(f.DG))
        Ui.Click(f.B_CLOSE)
    End Sub

#End Region

#Region "I18 invoice returns, I19 adjustments"

    <Fact>
    Public Sub I18_InvoiceReturns_ListsTheReturnedLines_AfterTheInvoiceDiscount()
        Dim d As New Date(2047, 8, 9)
        Dim cid = NewClient(Unique("RtC"))
        Dim rn = CInt(Db.Scalar("select isnull(max(return_number),0)+1 from Order_return"))
        Exec("insert into Order_return (return_number,Invoice_Number,Entry_Date,C_ID,discount,Total,Warehouse) values (@p0,77,@p1,@p2,10,90,'Main')", rn, d.AddHours(12), cid)
        For Each l In {New Object() {"Lotion", 60D}, New Object() {"Mask", 40D}}
            Exec("insert into Order_return_details (return_number,Invoice_Number,Entry_Date,Description,Price,Qty,Total_Price,Item_Discount,final_price,Category,delete_flag,Warehouse) values (@p0,77,@p1,@p2,@p3,1,@p3,0,@p3,'General','0','Main')", rn, d.AddHours(12), l(0), l(1))
        Next
        EnsureMain()
        Ui.Click(Forms.Frm_Main.InvoiceReturnsReportToolStripMenuItem)
        Dim f = Forms.Frm_Reports_Invoice_Returns
        Assert.True(f.Visible)
        Range(f.DTP_From, f.DTP_TO, d, d)
        Assert.Empty(Ui.Click(f.B_Search))
        Assert.Equal({"Lotion", "Mask"}, Col(f.DG, "Description").OrderBy(Function(x) x).ToArray())
        Assert.Equal({"36", "54"}, Col(f.DG, "After Discount").Select(Function(x) CDec(x).ToString("0")).OrderBy(Function(x) x).ToArray())
        Assert.Equal(90D, CDec(f.T_Total_Returns.Text))
        Shot("invoice_returns")
        Range(f.DTP_From, f.DTP_TO, d.AddDays(1), d.AddDays(1))
        Ui.Click(f.B_Search)
        Assert.Equal(0, DataRows(f.DG))
        Assert.Equal("0", f.T_Total_Returns.Text)
        Ui.Click(f.B_CLOSE)
    End Sub

    <Fact>
    Public Sub I19_Adjustments_ForClientsAndAccounts_AreListed_AndPrinted()
        Dim d As New Date(2047, 9, 10)
        Dim client = Unique("AdC"), supplier = Unique("AdS")
        Dim cid = NewClient(client), sid = NewSupplier(supplier)
        Exec("insert into Adjustments (Warehouse,A_ID,entry_date,Adjustment_Type,Debit,Credit,Reason,ref,Ref_Id,Last_Modified,Employee) values ('Main',901,@p0,'Client',12.5,0,'Opening balance','Client',@p1,@p0,'ADMIN')", d.AddHours(9), cid)
        Exec("insert into Adjustments (Warehouse,A_ID,entry_date,Adjustment_Type,Debit,Credit,Reason,ref,Ref_Id,Last_Modified,Employee) values ('Main',902,@p0,'Account',0,30,'Discount received','Account',@p1,@p0,'ADMIN')", d.AddHours(10), sid)

        EnsureMain()
        Ui.Click(Forms.Frm_Main.AdjustmentToolStripMenuItem)
        Dim f = Forms.Frm_Reports_Adjustments
        Assert.True(f.Visible)
        Range(f.DTP_From, f.DTP_TO, d, d)
        Assert.Empty(Ui.Click(f.B_Search))
        Assert.Equal({client, supplier}, Col(f.DG, "Name").ToArray())
        Shot("adjustments")

        Ui.Click(f.B_Print_Report)
        Assert.Equal({"Opening balance", "Discount received"}, Db.Query("select Reason from Z_Adjustment order by A_ID").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString()).ToArray())
        Dim pr = Forms.Frm_Print_DS_Adjustment
        Assert.True(pr.Visible)
        Assert.Equal(2, ViewerRows(pr).Count)
        Assert.Contains(ViewerRows(pr), Function(r) r.Contains("Discount received"))
        Ui.Run(Sub() pr.Close())

        Range(f.DTP_From, f.DTP_TO, d.AddDays(1), d.AddDays(1))
        Ui.Click(f.B_Search)
        Assert.Equal(0, DataRows(f.DG))
        Ui.Click(f.B_Close)
    End Sub

#End Region

#Region "I23 cancelled appointments, I24 reservations log, I25 transfers, I26 sessions, I27 helpers reminders"

    <Fact>
    Public Sub I23_CancelledAppointments_ListsThoseCancelledInTheRange_WithTheirReason()
        Dim d As New Date(2047, 10, 11)
        Dim client = Unique("CaC")
        Dim cid = NewClient(client)
        Exec("insert into Appointment (A_ID,Entry_Date,App_Date,Time_Range,C_ID,Name,delete_flag,delete_date,Cancel_Flag,Cancel_Reason) values (1,@p0,@p0,'10:00 AM - 11:00 AM',@p1,@p2,'1',@p0,'1','Client ill')", d.AddHours(9), cid, client)
        Exec("insert into Appointment (A_ID,Entry_Date,App_Date,Time_Range,C_ID,Name,delete_flag,delete_date,Cancel_Flag,Cancel_Reason) values (2,@p0,@p0,'12:00 PM - 01:00 PM',@p1,@p2,'0',@p0,'0','')", d.AddHours(9), cid, client)
        EnsureMain()
        Ui.Click(Forms.Frm_Main.MI_Reports_Cancelled_Appointments)
        Dim f = Forms.Frm_Reports_Cancelled_Appointments
        Assert.True(f.Visible)
        Range(f.DTP_From, f.DTP_TO, d, d)
        Assert.Empty(Ui.Click(f.B_Search))
        Assert.Equal({"Client ill"}, Col(f.DG, "cancel_Reason").ToArray())
        Assert.Equal({client}, Col(f.DG, "Name").ToArray())
        Shot("cancelled_appointments")
        Range(f.DTP_From, f.DTP_TO, d.AddDays(1), d.AddDays(1))
        Ui.Click(f.B_Search)
        Assert.Equal(0, DataRows(f.DG))
        Ui.Click(f.B_Close)
    End Sub

    <Fact>
    Public Sub I24_ReservationsLog_ListsTheStatusChangesOfTheRange()
        Dim d As New Date(2047, 11, 12)
        Dim item = Unique("Gown")
        Exec("insert into Reservations_Log (Entry_Date,Category,Item,Old_Status,New_Status,Notes,ModifiedBy,Price,Sales_Flag) values (@p0,'Dresses',@p1,'Available','Reserved','for the wedding','ADMIN',100,'0')", d.AddHours(9), item)
        Exec("insert into Reservations_Log (Entry_Date,Category,Item,Old_Status,New_Status,Notes,ModifiedBy,Price,Sales_Flag) values (@p0,'Dresses',@p1,'Reserved','Sold','','ADMIN',100,'1')", d.AddHours(23).AddMinutes(30), item)
        EnsureMain()
        Ui.Click(Forms.Frm_Main.TM_Reports_Reservations_Log)
        Dim f = Forms.Frm_Reports_Reservations_Log
        Assert.True(f.Visible)
        Range(f.DTP_From, f.DTP_TO, d, d)
        Assert.Empty(Ui.Click(f.B_Search))
        Assert.Equal({"Reserved", "Sold"}, Col(f.DG_Details, "New_Status").ToArray())
        Shot("reservations_log")
        Range(f.DTP_From, f.DTP_TO, d.AddDays(1), d.AddDays(1))
        Ui.Click(f.B_Search)
        Assert.Equal(0, DataRows(f.DG_Details))
        Ui.Click(f.B_Close)
    End Sub

    <Fact>
    Public Sub I25_TransferredItems_ListsTheLinesAndTheirTotalCost()
        Dim d As New Date(2047, 12, 13)
        Dim at = d.AddHours(10)
        Dim oid = CInt(Db.Scalar("select isnull(max(O_ID),0)+1 from Transfer_Main"))
        Exec("insert into Transfer_Main (Modified_By,O_Date,O_ID,O_Status,total,S_ID) values ('ADMIN',@p0,@p1,'Closed',26,0)", at, oid)
        For Each l In {New Object() {"Towel", 3D, 4D}, New Object() {"Robe", 1D, 14D}}
            Exec("insert into Transfer_Details (O_ID,Item_ID,Barcode,Warehouse,cost_price,delete_flag,O_Date,Qty,Description,Price) values (@p0,0,@p1,'Main',@p2,'0',@p3,@p4,@p1,10)", oid, l(0), l(2), at, l(1))
        Next
        EnsureMain()
        Ui.Click(Forms.Frm_Main.MI_Reports_Transfered_Items_Branch)
        Dim f = Forms.Frm_Reports_Transferred_Items
        Assert.True(f.Visible)
        Range(f.DTP_From, f.DTP_TO, d, d)
        Assert.Empty(Ui.Click(f.B_Search))
        Assert.Equal({"Robe", "Towel"}, Col(f.DG, "Description").OrderBy(Function(x) x).ToArray())
        Assert.Equal(26D, CDec(f.T_Total_Cost.Text))
        Shot("transferred_items")
        Range(f.DTP_From, f.DTP_TO, d.AddDays(1), d.AddDays(1))
        Ui.Click(f.B_Search)
        Assert.Equal(0, DataRows(f.DG))
        Ui.Click(f.B_CLOSE)
    End Sub

    <Fact>
    Public Sub I26_ClientSessions_ListsTheVisitsCountedInTheRange()
        Dim d As New Date(2048, 1, 14)
        Dim client = Unique("SeC")
        Dim cid = NewClient(client)
        Exec("insert into Client_Sessions (C_ID,Entry_Date,Employee,Accumulated_Sessions,Remarks) values (@p0,@p1,'ADMIN',1,'visit')", cid, d.AddHours(9))
        Exec("insert into Client_Sessions (C_ID,Entry_Date,Employee,Accumulated_Sessions,Remarks) values (@p0,@p1,'ADMIN',2,'visit')", cid, d.AddHours(18))
        EnsureMain()
        Ui.Click(Forms.Frm_Main.MI_Reports_Clients_sessions)
        Dim f = Forms.Frm_Reports_Client_Sessions
        Assert.True(f.Visible)
        Range(f.DTP_From, f.DTP_TO, d, d)
        Assert.Empty(Ui.Click(f.B_Search))
        Assert.Equal({"1", "2"}, Col(f.DG_Details, "Accumulated_Sessions").Select(Function(x) CDec(x).ToString("0")).ToArray())
        Assert.Equal({client, client}, Col(f.DG_Details, "Name").ToArray())
        Shot("client_sessions")
        Range(f.DTP_From, f.DTP_TO, d.AddDays(1), d.AddDays(1))
        Ui.Click(f.B_Search)
        Assert.Equal(0, DataRows(f.DG_Details))
        Ui.Click(f.Button1)
    End Sub

    <Fact>
    Public Sub I27_HelpersReminders_SavedFromHelperServices_AreCounted_AndListed()
        Dim helper = Unique("HR")
        Exec("insert into Helpers (Name,Delete_Flag) values (@p0,'0')", helper)
        Dim hid = CDec(Db.Scalar("select max(ID) from Helpers where Name=@p0", helper))
        Dim client = Unique("HRC")
        NewClient(client)
        EnsureMain()

        ' Two reminders written by Operations > Helpers Services: one for today, one in two months.
        Ui.Click(Forms.Frm_Main.MI_Operations_Helpers_Services)
        Dim h = Forms.Frm_Operations_Helper_Services
        Assert.True(h.Visible)
        Ui.Click(h.B_Client)
        Ui.Run(Sub()
                   Forms.Frm_LookUp.T_LookUp.Text = client
                   Forms.Frm_LookUp.B_Search.PerformClick()
               End Sub)
        Assert.Equal(client, h.T_Client_Name.Text)
        Ui.Run(Sub()
                   h.CB_Helper.SelectedValue = hid
                   h.DTP_Reminder_Date.Value = Today
                   h.T_Reminder_Text.Text = "Visa renewal"
               End Sub)
        Assert.Contains("Reminder successfully saved", Ui.Click(h.B_Save_Reminder))
        Ui.Run(Sub()
                   h.DTP_Reminder_Date.Value = Today.AddMonths(2)
                   h.T_Reminder_Text.Text = "Contract end"
               End Sub)
        Assert.Contains("Reminder successfully saved", Ui.Click(h.B_Save_Reminder))
        Ui.Run(Sub() h.Close())

        ' The counter counts the reminders due up to tomorrow, and opens the report.
        Dim restore = ChangeSettings("Main Screen Counter General1", "Helper_Reminders")
        Try
            Dim due = CInt(Db.Scalar("select count(ID) from Helpers_Reminders where Delete_Flag='0' and Reminder_Date <= @p0", Today.AddDays(1)))
            Ui.Run(Sub() Forms.Frm_Main.Load_All_Counters())
            Assert.Equal("Reminders: " & due, Forms.Frm_Main.L_General_1.Text)
            Raise(Forms.Frm_Main, "L_General_1_DoubleClick", Forms.Frm_Main.L_General_1, EventArgs.Empty)
        Finally
            restore()
            Ui.Run(Sub() Forms.Frm_Main.Load_All_Counters())
        End Try
        Dim f = Forms.Frm_Reports_Helpers_Reminders
        Assert.True(f.Visible)
        Assert.Equal(Today.AddDays(1), f.DTP_TO.Value.Date)
        Range(f.DTP_From, f.DTP_TO, Today, Today.AddDays(1))
        Assert.Empty(Ui.Click(f.B_Search))
        Dim mine = f.DG_Details.Rows.Cast(Of DataGridViewRow).Where(Function(r) r.Cells("Client").Value.ToString() = client).ToList()
        Assert.Single(mine)
        Assert.Equal("Visa renewal", mine(0).Cells("SMS_Body").Value.ToString())
        Assert.Equal(helper, mine(0).Cells("Helper").Value.ToString())
        Shot("helpers_reminders")

        ' From the menu, over the next months: the later one shows.
        Ui.Run(Sub() f.Close())
        Ui.Click(Forms.Frm_Main.SMSRemindersToolStripMenuItem1)
        f = Forms.Frm_Reports_Helpers_Reminders
        Range(f.DTP_From, f.DTP_TO, Today.AddMonths(2), Today.AddMonths(2))
        Ui.Click(f.B_Search)
        Assert.Contains("Contract end", Col(f.DG_Details, "SMS_Body"))
        Assert.DoesNotContain("Visa renewal", Col(f.DG_Details, "SMS_Body"))
        Range(f.DTP_From, f.DTP_TO, New Date(2049, 1, 1), New Date(2049, 1, 2))
        Ui.Click(f.B_Search)
        Assert.Equal(0, DataRows(f.DG_Details))
        Ui.Click(f.B_Close)
        Assert.False(f.Visible)
    End Sub

#End Region

End Class
