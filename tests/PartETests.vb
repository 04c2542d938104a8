' Part E: purchase orders, stock orders, stock maintenance, transfers, inventory counts, imports
' and the label print monitor.
Imports System.Data.SqlClient

Public Class PartETests

#Region "Master data (setup screens of other parts) and helpers"

    ''' <summary>
    ''' Mono's DataGridView makes no column for a byte[] field, so with "Images Location" = "DB" the
    ''' Image_DB column the stock grids select never shows and every fixed column position after it
    ''' shifts by one. The stock screens are run with pictures kept as files ("Local").
    ''' </summary>
    Private Shared Sub LocalImages()
        If Configuration.ConfigurationManager.AppSettings.Get("Images Location") = "Local" Then Return
        Dim map As New Configuration.ExeConfigurationFileMap With {.ExeConfigFilename = AppDomain.CurrentDomain.SetupInformation.ConfigurationFile}
        Dim cfg = Configuration.ConfigurationManager.OpenMappedExeConfiguration(map, Configuration.ConfigurationUserLevel.None)
        cfg.AppSettings.Settings("Images Location").Value = "Local"
        cfg.Save(Configuration.ConfigurationSaveMode.Modified)
        Configuration.ConfigurationManager.RefreshSection("appSettings")
    End Sub

    ''' <summary>
    ''' The gallery's placeholder picture that an installed program has: order lines and items without
    ''' a picture point at C:\Backoffice\Gallery\Empty.jpg, and the line dialog copies it into the
    ''' order's folder. Mono opens files with the backslashes turned into slashes (relative to the
    ''' working folder) but creates folders with the name as written, so the folders a picture is
    ''' read from or written to are made here the way Mono looks for them.
    ''' </summary>
    Private Shared Sub EnsureGallery()
        IO.Directory.CreateDirectory("C:/Backoffice/Gallery")
        If IO.File.Exists("C:/Backoffice/Gallery/Empty.jpg") Then Return
        Using bmp As New Drawing.Bitmap(8, 8)
            bmp.Save("C:/Backoffice/Gallery/Empty.jpg", Drawing.Imaging.ImageFormat.Jpeg)
        End Using
    End Sub

    Private Shared Sub OrderPictureFolder(po As String)
        IO.Directory.CreateDirectory(IO.Path.Combine(Configuration.ConfigurationManager.AppSettings.Get("PO_Directory"), po))
    End Sub

    '''<summary>Part E's screens left open by an earlier test are put away, so each test starts on fresh ones.</summary>
    Private Shared Sub CloseLeftovers()
        Dim mine = {"Frm_Operations_Stock_Update", "Frm_Operations_Stock_Transfer", "Frm_Inventory_Validation_New",
                    "Frm_Inventory_Validation_Report", "Frm_Import_Excel", "Frm_Lookup_PO", "Frm_Operations_Purchase_Order",
                    "Frm_Operations_PO_New", "PrintJobStatusMonitor", "Frm_LookUp_Transfers", "Frm_Operations_Transfer_New",
                    "Frm_Operations_Move_PO_To_Stock", "Frm_Operations_Move_PO_To_Stock_Item_Update", "Frm_Popup_Stock_Description_Filter"}
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            If mine.Contains(f.GetType().Name) Then f.Dispose()
        Next
    End Sub

    Private Shared Sub EnsureMain()
        CloseLeftovers()
        LocalImages()
        EnsureGallery()
        If Not Forms.Frm_Main.Visible Then Ui.OpenMain()
        If CInt(Db.Scalar("select count(*) from Setup_warehouses where Warehouse='Main'")) = 0 Then
            Exec("insert into Setup_warehouses (Warehouse,Delete_Flag) values ('Main','0')")
        End If
        If CInt(Db.Scalar("select count(*) from Setup_warehouses where Warehouse='Depot'")) = 0 Then
            Exec("insert into Setup_warehouses (Warehouse,Delete_Flag) values ('Depot','0')")
        End If
    End Sub

    Private Shared Function NewCategory(name As String, vat As Decimal) As Decimal
        Exec("insert into Setup_Category (Item_Category,VAT,delete_Flag) values (@p0,@p1,'0')", name, vat)
        Return CDec(Db.Scalar("select max(id) from Setup_Category where Item_Category=@p0", name))
    End Function

    Private Shared Function NewCategoryName() As String
        Dim name = Unique("CAT")
        NewCategory(name, 11)
        Return name
    End Function

    Private Shared Function NewSupplier(name As String) As Decimal
        Exec("insert into Suppliers (Name,Type,account_balance,delete_Flag) values (@p0,'Stock',0,'0')", name)
        Return CDec(Db.Scalar("select max(ID) from Suppliers where Name=@p0", name))
    End Function

    ''' <summary>Fills the item fields of the stock order screen and presses Add.</summary>
    Private Shared Function AddStockOrderItem(f As POS.Frm_Operations_PO_New, barcode As String, category As String,
                                              description As String, qty As String, cost As String, selling As String) As List(Of String)
        Ui.Run(Sub()
                   f.T_Barcode.Text = barcode
                   ' Under Mono, Clear_Fields' Text = "" leaves the old SelectedIndex, and picking that
                   ' item again then changes nothing; a cleared combo has no selection.
                   f.CB_Category.SelectedIndex = -1
                   f.CB_Category.Text = category
                   f.T_Description.Text = description
                   f.T_QTY.Text = qty
                   f.T_Cost_Price_Usd.Text = cost
                   f.T_Selling_Price_USD.Text = selling
               End Sub)
        Ui.Answers.Enqueue(DialogResult.No)
        Return Ui.Click(f.B_Add)
    End Function

    ''' <summary>Receives items into stock through a new stock order, the way E4 does, and saves it.</summary>
    Private Shared Function ReceiveStock(supplier As Decimal, category As String, ParamArray items() As String) As String
        Ui.Click(Forms.Frm_Main.NewPurchaseOrderToolStripMenuItem)
        Dim f = Forms.Frm_Operations_PO_New
        f.S_ID = supplier.ToString
        Dim i = 0
        While i < items.Length
            AddStockOrderItem(f, items(i), category, items(i + 1), items(i + 2), "10", "25")
            i += 3
        End While
        Dim po = f.T_PO_ID.Text
        Ui.Click(f.B_Save1)
        Return po
    End Function

    '''<summary>Clicks the content of a grid cell, as a user does, and answers the boxes it shows.</summary>
    Private Shared Function ClickCell(g As DataGridView, col As Integer, row As Integer) As List(Of String)
        Return Ui.Run(Sub()
                          g.CurrentCell = g(col, row)
                          g.Rows(row).Selected = True
                          Dim m = GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                          m.Invoke(g, New Object() {New DataGridViewCellEventArgs(col, row)})
                      End Sub)
    End Function

    Private Shared Function GridRowOf(g As DataGridView, col As Integer, value As String) As Integer
        For i = 0 To g.RowCount - 1
            If g(col, i).Value IsNot Nothing AndAlso g(col, i).Value.ToString = value Then Return i
        Next
        Return -1
    End Function

    '''<summary>Presses a key in a box, as a user (or a barcode scanner's Enter) does.</summary>
    Private Shared Function PressKey(box As Control, key As Char) As List(Of String)
        Return Ui.Run(Sub()
                          Dim m = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                          m.Invoke(box, New Object() {New KeyPressEventArgs(key)})
                      End Sub)
    End Function

    '''<summary>Whether a box refuses a key.</summary>
    Private Shared Function Refuses(box As Control, key As Char) As Boolean
        Dim args As New KeyPressEventArgs(key)
        Dim m = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        m.Invoke(box, New Object() {args})
        Return args.Handled
    End Function

    Private Shared Function StockQty(barcode As String, warehouse As String, Optional column As String = "QTY") As Decimal
        Return CDec(Db.Scalar("select " & column & " from Stock where Barcode=@p0 and Warehouse=@p1 and delete_Flag='0'", barcode, warehouse))
    End Function

    '''<summary>A picture of the given size, made for upload, as a file in the temp folder.</summary>
    Private Shared Function NewPicture(width As Integer, height As Integer) As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Unique("PIC" & width & "x" & height & "_") & ".jpg")
        Using bmp As New Drawing.Bitmap(width, height)
            bmp.Save(path, Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        Return path
    End Function

    '''<summary>Fills the item fields of the purchase order screen and presses Add.</summary>
    Private Shared Function AddPurchaseOrderItem(f As POS.Frm_Operations_Purchase_Order, barcode As String, category As String,
                                                 description As String, qty As String, cost As String, selling As String,
                                                 Optional costLbp As String = "") As List(Of String)
        Return Ui.Run(Sub()
                          f.T_Barcode.Text = barcode
                          f.CB_Category.SelectedIndex = -1
                          f.CB_Category.Text = category
                          f.T_Description.Text = description
                          f.T_QTY.Text = qty
                          f.T_Cost_Price_Usd.Text = cost
                          f.T_Cost_Price_LBP.Text = costLbp
                          f.T_Selling_Price_USD.Text = selling
                          f.B_Add.PerformClick()
                      End Sub)
    End Function

#End Region

#Region "E1/E2 purchase order to a supplier"

    <Fact>
    Public Sub PurchaseOrder_IsCreatedThenUpdatedFromTheLookup()
        EnsureMain()
        Dim cat = NewCategoryName()
        Dim supName = Unique("SUP")
        Dim supplier = NewSupplier(supName)
        Ui.Click(Forms.Frm_Main.NewPurchaseOrderToolStripMenuItem1)
        Dim f = Forms.Frm_Operations_Purchase_Order
        Assert.True(f.Visible)
        Dim po = f.T_PO_ID.Text
        Assert.Equal("0", Db.Scalar("select Move_Flag from Purchase_Order where PO_ID=@p0", CDec(po)).ToString.Trim)
        f.S_ID = supplier.ToString

        ' The mistake: no description.
        Assert.Contains("Description Is Mandatory", AddPurchaseOrderItem(f, Unique("P"), cat, "", "1", "5", "9"))
        Dim bc1 = Unique("P")
        Dim bc2 = bc1 & "B"
        ' The scarf and the hat get an uploaded picture (the upload button's dialog leaves the picked file in Directory and File_Name).
        f.Directory = NewPicture(50, 40)
        f.File_Name = IO.Path.GetFileName(f.Directory)
        AddPurchaseOrderItem(f, bc1, cat, "Scarf " & bc1, "4", "5", "9")
        f.Directory = NewPicture(30, 20)
        f.File_Name = IO.Path.GetFileName(f.Directory)
        AddPurchaseOrderItem(f, bc2, cat, "Hat " & bc2, "6", "2.5", "7")
        Assert.Equal(2, f.DG.RowCount - 1)
        Assert.Equal(35D, CDec(f.T_Total_Cost_Price.Text))
        Assert.Equal(10D, CDec(f.T_Total_Qty.Text))
        ' A purchase order only orders: nothing reaches stock yet.
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Stock where Barcode=@p0", bc1)))
        Assert.Contains("Purchase Order successfully saved", Ui.Click(f.B_Save1))
        Dim header = Db.Query("select S_ID,Total_Cost_Price from Purchase_Order where PO_ID=@p0", CDec(po)).Rows(0)
        Assert.Equal(supplier, CDec(header("S_ID")))
        Assert.Equal(35D, CDec(header("Total_Cost_Price")))

        ' E2: Update Purchase Order lists it; a click opens it again with its lines.
        Ui.Click(Forms.Frm_Main.UpdatePurchaseOrderToolStripMenuItem)
        Dim look = Forms.Frm_Lookup_PO
        Ui.Click(look.B_Load_Report)
        Dim r = GridRowOf(look.DG, 1, po)
        Assert.True(r >= 0)
        Assert.Equal(supName, look.DG(4, r).Value.ToString)
        ClickCell(look.DG, 1, r)
        f = Forms.Frm_Operations_Purchase_Order
        Assert.True(f.Visible)
        Assert.Equal(po, f.T_PO_ID.Text)
        Assert.Equal(2, f.DG.RowCount - 1)
        AddPurchaseOrderItem(f, bc1 & "C", cat, "Gloves", "1", "3", "8")
        ' The grid's Image column shows each line's stored picture; the gloves, without one, the gallery's blank placeholder.
        Dim shown = Function(bc As String)
                        Dim pic = TryCast(f.DG(1, GridRowOf(f.DG, 3, bc)).Value, Drawing.Image)
                        Return If(pic Is Nothing, "none", pic.Width & "x" & pic.Height)
                    End Function
        Assert.Equal("50x40", shown(bc1))
        Assert.Equal("30x20", shown(bc2))
        Assert.Equal("8x8", shown(bc1 & "C"))
        ' Filter narrows the lines to a description.
        Ui.Run(Sub() f.T_Filter.Text = "Glov")
        Ui.Click(f.Button3)
        Assert.Equal(1, f.DG.RowCount - 1)
        Ui.Run(Sub() f.T_Filter.Text = "")
        Ui.Click(f.Button3)
        Assert.Equal(3, f.DG.RowCount - 1)
        ' Deleting the hat line (the grid's first content column asks first).
        Dim hat = GridRowOf(f.DG, 3, bc2)
        Assert.Contains("Deleted Successfully", ClickCell(f.DG, 0, hat))
        Ui.Screenshot("/tmp/parte_purchase_order.png")
        Assert.Equal(23D, CDec(f.T_Total_Cost_Price.Text))
        Assert.Contains("Purchase Order successfully saved", Ui.Click(f.B_Save1))
        Assert.Equal(23D, CDec(Db.Scalar("select Total_Cost_Price from Purchase_Order where PO_ID=@p0", CDec(po))))
        Assert.Equal("1", Db.Scalar("select delete_flag from Purchase_Order_Details where PO_ID=@p0 and Barcode=@p1", CDec(po), bc2).ToString.Trim)
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Purchase_Order_Details where PO_ID=@p0 and delete_flag='0'", CDec(po))))
        look.Close()
    End Sub

    <Fact>
    Public Sub PurchaseOrder_IsReceivedIntoStock()
        EnsureMain()
        Dim cat = NewCategoryName()
        Dim supplier = NewSupplier(Unique("SUP"))
        Ui.Click(Forms.Frm_Main.NewPurchaseOrderToolStripMenuItem1)
        Dim f = Forms.Frm_Operations_Purchase_Order
        Dim po = f.T_PO_ID.Text
        f.S_ID = supplier.ToString
        Dim bc1 = Unique("M")
        Dim bc2 = bc1 & "B"
        AddPurchaseOrderItem(f, bc1, cat, "Vase " & bc1, "5", "4", "12")
        ' The lamp is costed in LBP: 30 at the buy rate.
        AddPurchaseOrderItem(f, bc2, cat, "Lamp " & bc2, "2", "", "70", CStr(30 * Forms.Frm_Main.LBP_RATE_Buy))
        AddPurchaseOrderItem(f, bc1 & "C", cat, "Cup " & bc1, "1", "1", "2")
        Ui.Click(f.B_Save1)

        ' Move PO to Stock lists the order; a click opens it for receiving.
        Ui.Click(Forms.Frm_Main.MovePOToStockToolStripMenuItem)
        Dim look = Forms.Frm_Lookup_PO
        Ui.Click(look.B_Load_Report)
        ClickCell(look.DG, 1, GridRowOf(look.DG, 1, po))
        Dim move = Forms.Frm_Operations_Move_PO_To_Stock
        Assert.True(move.Visible)
        Dim openLine = Function(barcode As String)
                           Dim line = GridRowOf(move.DG, 1, barcode)
                           Ui.Run(Sub()
                                      Dim m = GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                      m.Invoke(move.DG, New Object() {New DataGridViewCellEventArgs(1, line)})
                                  End Sub)
                           Return Application.OpenForms.OfType(Of POS.Frm_Operations_Move_PO_To_Stock_Item_Update)().Single()
                       End Function
        ' A line that did not arrive is deleted in its dialog, flagged with the time of the delete.
        Ui.Click(openLine(bc1 & "C").Button3)
        Assert.Equal(Today, CDate(Db.Scalar("select delete_date from Purchase_Order_Details where PO_ID=@p0 and Barcode=@p1 and delete_flag='1'", CDec(po), bc1 & "C")).Date)
        Assert.Equal(2, move.DG.Rows.Cast(Of DataGridViewRow).Count(Function(x) Not x.IsNewRow))

        ' A line is corrected in its own dialog before receiving: 5 vases arrived as 6.
        Dim dialog = openLine(bc1)
        Assert.Equal(bc1, dialog.T_Barcode.Text)
        Ui.Run(Sub() dialog.T_QTY.Text = "6")
        OrderPictureFolder(po)
        Ui.Screenshot("/tmp/parte_move_item_update.png")
        Ui.Click(dialog.Button1)
        Assert.False(dialog.Visible)
        Assert.Equal(6D, CDec(Db.Scalar("select QTY from Purchase_Order_Details where PO_ID=@p0 and Barcode=@p1", CDec(po), bc1)))
        ' The total follows the corrected lines (6 x 4 + 2 x 30), and so does the supplier's charge.
        Assert.Equal(84D, CDec(move.T_Total_Cost.Text))

        Ui.Screenshot("/tmp/parte_move_po.png")
        Ui.Click(move.B_Move_To_Stock)
        Assert.Equal("1", Db.Scalar("select Move_Flag from Purchase_Order where PO_ID=@p0", CDec(po)).ToString.Trim)
        Assert.Equal(6D, CDec(Db.Scalar("select QTY from Stock where Barcode=@p0 and delete_Flag='0'", bc1)))
        Assert.Equal(2D, CDec(Db.Scalar("select QTY from Stock where Barcode=@p0 and delete_Flag='0'", bc2)))
        Assert.Equal(84D, CDec(Db.Scalar("select account_balance from Suppliers where ID=@p0", supplier)))
        If move.Visible Then move.Close()
        ' A received order no longer shows for moving.
        Ui.Click(look.B_Load_Report)
        Assert.Equal(-1, GridRowOf(look.DG, 1, po))
        look.Close()
    End Sub

#End Region

#Region "E4 stock order"

    <Fact>
    Public Sub StockOrder_ReceivesItemsIntoStock_AndSaves()
        EnsureMain()
        Dim cat = Unique("CAT")
        NewCategory(cat, 11)
        Dim supplier = NewSupplier(Unique("SUP"))
        Ui.Click(Forms.Frm_Main.NewPurchaseOrderToolStripMenuItem)
        Dim f = Forms.Frm_Operations_PO_New
        Assert.True(f.Visible)
        Dim po = f.T_PO_ID.Text
        Assert.Equal("Gold Monture", Db.Scalar("select PO_Type from Purchase_Order where PO_ID=@p0", CDec(po)))
        f.S_ID = supplier.ToString

        ' The mistake: no barcode.
        Assert.Contains("Barcode Is Mandatory", AddStockOrderItem(f, "", cat, "Ring", "2", "10", "25"))

        ' A new generated barcode, then a typed one.
        Ui.Click(f.B_New_Barcode)
        Dim bc1 = f.T_Barcode.Text
        Assert.StartsWith("200", bc1)
        Dim bc2 = Unique("B")
        Ui.Run(Sub()
                   f.CB_General3.Text = "Winter"
                   f.CB_General4.Text = "2026"
                   f.CB_Choice.Text = "Red"
                   f.T_Choice2.Text = "XL"
               End Sub)
        AddStockOrderItem(f, bc1, cat, "Ring " & bc1, "3", "10", "25")
        ' The second item has an expiry date: its units open an expiry batch.
        Ui.Run(Sub()
                   f.CB_Expiry.Checked = True
                   f.DTP_Expiry_Date.Value = New Date(2027, 6, 30)
               End Sub)
        AddStockOrderItem(f, bc2, cat, "Chain " & bc2, "2", "20", "45")
        Assert.False(f.CB_Expiry.Checked)
        Assert.Equal("1", Db.Scalar("select Expiry_Flag from Stock where Barcode=@p0", bc2).ToString.Trim)
        Assert.Equal(New Date(2027, 6, 30), CDate(Db.Scalar("select Expiry_Date from Stock where Barcode=@p0", bc2)))
        Assert.Equal(2D, CDec(Db.Scalar("select Balance from Stock_Expiry_Balances where Barcode=@p0 and Warehouse='Main'", bc2)))
        Assert.Equal("0", Db.Scalar("select Expiry_Flag from Stock where Barcode=@p0", bc1).ToString.Trim)

        Dim lines = Db.Query("select Barcode,QTY,Price_After_Discount,VAT_Amount,warehouse from Purchase_Order_Details where PO_ID=@p0 and delete_flag='0' order by ID", CDec(po))
        Assert.Equal(2, lines.Rows.Count)
        Assert.Equal(bc1, lines.Rows(0)("Barcode"))
        Assert.Equal(30D, CDec(lines.Rows(0)("Price_After_Discount")))
        Assert.Equal(3.3D, CDec(lines.Rows(0)("VAT_Amount")))
        Assert.Equal(40D, CDec(lines.Rows(1)("Price_After_Discount")))
        Dim stock = Db.Query("select QTY,PO_ID,Warehouse,Selling_Price_USd from Stock where Barcode=@p0 and delete_Flag='0'", bc2)
        Assert.Equal(1, stock.Rows.Count)
        Assert.Equal(2D, CDec(stock.Rows(0)("QTY")))
        Assert.Equal(CDec(po), CDec(stock.Rows(0)("PO_ID")))
        Assert.Equal("Main", stock.Rows(0)("Warehouse"))
        Assert.Equal(3D, CDec(Db.Scalar("select sum(QTY) from Stock_Trace where Barcode=@p0 and Source='PO'", bc1)))
        Assert.Equal(2, f.DG.RowCount - 1)
        Assert.Equal("70", f.T_Total_Cost_Price.Text)
        Assert.Equal(5D, CDec(f.T_Total_Qty.Text))
        Ui.Screenshot("/tmp/parte_stock_order.png")

        ' Saving asks whether to print the order's labels (Yes): the monitor prints all five.
        Assert.Contains("Purchase Order successfully saved", Ui.Click(f.B_Save1))
        Assert.False(f.Visible)
        Assert.Equal(3, CInt(Db.Scalar("select count(*) from Z_Barcode where Barcode=@p0", bc1)))
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Z_Barcode where Barcode=@p0", bc2)))
        ' Each label carries its own line's optional fields.
        Dim label = Db.Query("select General3,General4,Other1,Other2 from Z_Barcode where Barcode=@p0", bc1).Rows(0)
        Assert.Equal({"Winter", "2026", "Red", "XL"}, label.ItemArray.Select(Function(v) v.ToString).ToArray())
        Dim monitor = Forms.PrintJobStatusMonitor
        Assert.True(monitor.Visible)
        Assert.Equal("Label layout: Tag1", monitor.L_Receiver.Text)
        Assert.StartsWith("5 label(s) sent to the printer", monitor.L_Status.Text)
        Ui.Screenshot("/tmp/parte_print_monitor.png")
        Ui.Click(monitor.B_Close)
        Dim header = Db.Query("select S_ID,Warehouse,Total_Cost_Price from Purchase_Order where PO_ID=@p0", CDec(po)).Rows(0)
        Assert.Equal(supplier, CDec(header("S_ID")))
        Assert.Equal(70D, CDec(header("Total_Cost_Price")))
        ' ADD COST TO SUPPLIER ACCT is ticked by default: the supplier is credited the order (prices are taken with VAT included here, Prices_TTC_Flag 1).
        Assert.Equal(70D, CDec(Db.Scalar("select account_balance from Suppliers where ID=@p0", supplier)))
        Assert.Equal(70D, CDec(Db.Scalar("select Credit from Supplier_Statement where S_ID=@p0 and R_ID=@p1", supplier, po)))
    End Sub

    <Fact>
    Public Sub StockOrder_WeighedLinePrintsALabelPerStartedUnit()
        EnsureMain()
        Dim cat = NewCategoryName()
        Dim bc = Unique("W")
        Ui.Click(Forms.Frm_Main.NewPurchaseOrderToolStripMenuItem)
        Dim f = Forms.Frm_Operations_PO_New
        f.S_ID = NewSupplier(Unique("SUP")).ToString
        Ui.Run(Sub() f.CB_UOM.Text = "kg")
        AddStockOrderItem(f, bc, cat, "Rice " & bc, "2.5", "10", "25")
        Assert.Contains("Purchase Order successfully saved", Ui.Click(f.B_Save1))
        Assert.Equal(3, CInt(Db.Scalar("select count(*) from Z_Barcode where Barcode=@p0", bc)))
        Ui.Click(Forms.PrintJobStatusMonitor.B_Close)
    End Sub

    <Fact>
    Public Sub StockOrder_LineOfAKnownItemAddsToItsStock_AndDeletingLinesGivesStockBack()
        EnsureMain()
        Dim cat = NewCategoryName()
        Dim supplier = NewSupplier(Unique("SUP"))
        Dim known = Unique("K")
        Dim fresh = known & "N"
        ReceiveStock(supplier, cat, known, "Tray " & known, "5")

        Ui.Click(Forms.Frm_Main.NewPurchaseOrderToolStripMenuItem)
        Dim f = Forms.Frm_Operations_PO_New
        Dim po = f.T_PO_ID.Text
        f.S_ID = supplier.ToString
        ' The known item is found by its description (Enter opens the stock picker).
        Ui.Run(Sub() f.T_Description.Text = "Tray " & known)
        PressKey(f.T_Description, ChrW(13))
        Dim pick = Forms.Frm_Popup_Stock_Description_Filter
        Assert.True(pick.Visible)
        Assert.Equal(known, pick.DG(0, 0).Value.ToString)
        Ui.Run(Sub() pick.DG.Rows(0).Selected = True)
        Ui.Click(pick.B_Select)
        Assert.Equal(known, f.T_Barcode.Text)
        Assert.Equal(cat, f.CB_Category.Text)
        Assert.Equal(25D, CDec(f.T_Selling_Price_USD.Text))
        Ui.Run(Sub() f.T_QTY.Text = "3")
        Ui.Answers.Enqueue(DialogResult.No)
        Ui.Click(f.B_Add)
        AddStockOrderItem(f, fresh, cat, "Box " & fresh, "2", "10", "25")
        ' The known item keeps its one stock row (of the first order) and gains the units.
        Dim rows = Db.Query("select QTY,PO_ID from Stock where Barcode=@p0 and delete_Flag='0'", known)
        Assert.Equal(1, rows.Rows.Count)
        Assert.Equal(8D, CDec(rows.Rows(0)("QTY")))
        Assert.NotEqual(CDec(po), CDec(rows.Rows(0)("PO_ID")))
        Assert.Equal(CDec(po), CDec(Db.Scalar("select PO_ID from Stock where Barcode=@p0 and delete_Flag='0'", fresh)))

        ' An order with lines is not closed unsaved.
        Assert.Contains("You need to save before closing", Ui.Run(Sub() f.Close()))
        Assert.True(f.Visible)

        ' Deleting the known item's line takes its units back off; the new item's row goes.
        Assert.Contains("Deleted Successfully", ClickCell(f.DG, 0, GridRowOf(f.DG, 4, known)))
        Assert.Equal(5D, StockQty(known, "Main"))
        Assert.Equal(-3D, CDec(Db.Scalar("select QTY from Stock_Trace where Barcode=@p0 and Source='DELETE FROM PO'", known)))
        Assert.Contains("Deleted Successfully", ClickCell(f.DG, 0, GridRowOf(f.DG, 4, fresh)))
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Stock where Barcode=@p0 and delete_Flag='0'", fresh)))
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Purchase_Order_Details where PO_ID=@p0 and delete_flag='0'", CDec(po))))
        ' The emptied order's totals are 0, not those of the deleted lines.
        Assert.Equal("0", f.T_VAT_Price_Override.Text)
        Assert.Equal("0", f.T_Total_Qty.Text)
        ' A line the supplier gives free (100% discount) costs nothing: its whole price is discount.
        Ui.Run(Sub() f.T_Supplier_Invoice_Discount.Text = "100")
        AddStockOrderItem(f, fresh & "F", cat, "Gift " & fresh, "2", "10", "25")
        Assert.Equal("0", f.T_Total_Cost_Price.Text)
        Assert.Equal(20D, CDec(f.T_Total_Before_Discount.Text))
        Assert.Equal(20D, CDec(f.T_Total_Discounted_Amount.Text))
        Assert.Contains("Deleted Successfully", ClickCell(f.DG, 0, 0))
        Assert.Equal("0", f.T_Total_Before_Discount.Text)
        ' With no lines left it closes.
        Ui.Run(Sub() f.Close())
        Assert.False(f.Visible)
    End Sub

#End Region

#Region "E5 stock item maintenance"

    <Fact>
    Public Sub StockUpdate_EditsDeletesAndPrintsItems()
        EnsureMain()
        Dim cat = NewCategoryName()
        Dim supplier = NewSupplier(Unique("SUP"))
        Dim bc1 = Unique("U")
        Dim bc2 = bc1 & "X"
        ReceiveStock(supplier, cat, bc1, "Bag " & bc1, "4", bc2, "Belt " & bc2, "1")
        Dim balance = CDec(Db.Scalar("select account_balance from Suppliers where ID=@p0", supplier))

        Ui.Click(Forms.Frm_Main.StockUpdateToolStripMenuItem)
        Dim f = Forms.Frm_Operations_Stock_Update
        Assert.True(f.Visible)
        ' The mistake: Update before any item is chosen.
        Assert.Contains("Item Selection is Mandatory", Ui.Click(f.B_Update))

        ' A search with a single hit opens that item at once.
        Ui.Run(Sub()
                   f.CB_ALL_DATES.Checked = True
                   f.T_Barcode.Text = bc1
               End Sub)
        Ui.Click(f.B_Search)
        Assert.Equal(2, f.DG.RowCount)
        Assert.Equal(bc1, f.L_Barcode.Text)
        Assert.True(f.P_Details.Enabled)
        Assert.Equal("Bag " & bc1, f.T_Description.Text)
        Assert.Equal(4D, CDec(f.T_QTY.Text))

        Ui.Run(Sub()
                   f.T_QTY.Text = "6"
                   f.T_Selling_Price_USD.Text = "30"
                   f.CB_Supplier_Account_Adjustment.Checked = True
               End Sub)
        ' A camera picture goes with the update into the item's folder.
        Ui.Click(f.BP_Capture_Image)
        Ui.Click(Forms.Frm_Capture_Image.B_Capture)
        Dim photo = f.File_Name
        Assert.StartsWith("Capture_", photo)
        Assert.Contains("Updated Successfully", Ui.Click(f.B_Update))
        Dim row = Db.Query("select QTY,Selling_Price_USd,Image_File_Name,Image_File_Directory from Stock where Barcode=@p0 and delete_Flag='0'", bc1).Rows(0)
        Assert.Equal(6D, CDec(row("QTY")))
        Assert.Equal(30D, CDec(row("Selling_Price_USd")))
        Assert.Equal(photo, row("Image_File_Name").ToString)
        Assert.True(IO.File.Exists(row("Image_File_Directory").ToString), row("Image_File_Directory").ToString)
        Assert.Equal(2D, CDec(Db.Scalar("select QTY from Stock_Trace where Barcode=@p0 and Source='Stock Update'", bc1)))
        ' Two more units at cost 10 are owed to the supplier.
        Assert.Equal(balance + 20D, CDec(Db.Scalar("select account_balance from Suppliers where ID=@p0", supplier)))

        ' A second barcode for the item; a search by it finds the item.
        Dim alt = bc1 & "ALT"
        Ui.Run(Sub() f.T_Multiple_Barcode.Text = alt)
        Ui.Click(f.BP_Add_Multiple_Barcode)
        Assert.Equal(bc1, Db.Scalar("select barcode from Stock_Multiple_Barcodes where Multiple_Barcode=@p0 and Delete_Flag='0'", alt))
        Assert.Equal(alt, f.DG_Multiple_Barcodes("Multiple_Barcode", 0).Value.ToString)
        Ui.Run(Sub()
                   f.T_Barcode.Text = alt
                   f.CB_Show_Image.Checked = True
               End Sub)
        Ui.Click(f.B_Search)
        Assert.Equal(bc1, f.L_Barcode.Text)
        Assert.NotNull(f.PB_Gallery1.BackgroundImage)
        ' SHOW IMAGE ticked: the grid shows the item's stored picture (the camera's 640x480 frame).
        Assert.Equal(New Drawing.Size(640, 480), CType(f.DG(1, 0).Value, Drawing.Image).Size)

        ' Labels: QTY TO PRINT of the item shown.
        Ui.Run(Sub() f.T_Qty_Print.Text = "2")
        Ui.Click(f.B_Print_Barcode)
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Z_Barcode where Barcode=@p0", bc1)))
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Z_Barcode where Barcode<>@p0", bc1)))
        Assert.StartsWith("2 label(s) sent to the printer", Forms.PrintJobStatusMonitor.L_Status.Text)
        Ui.Click(Forms.PrintJobStatusMonitor.B_Close)

        ' The second item, found by its description, is deleted.
        Ui.Run(Sub()
                   f.T_Barcode.Text = ""
                   f.T_Description_S.Text = "Belt " & bc2
               End Sub)
        Ui.Click(f.B_Search)
        Assert.Equal(bc2, f.L_Barcode.Text)
        Ui.Screenshot("/tmp/parte_stock_update.png")
        Ui.Run(Sub() f.CB_Supplier_Account_Adjustment.Checked = False)
        Assert.Contains("Deleted Successfully", Ui.Click(f.Button1))
        Assert.Equal("1", Db.Scalar("select delete_Flag from Stock where Barcode=@p0", bc2).ToString.Trim)
        Assert.Equal(-1D, CDec(Db.Scalar("select QTY from Stock_Trace where Barcode=@p0 and Source='Stock Delete'", bc2)))
        Assert.Equal(1, f.DG.RowCount)
        Ui.Click(f.B_CLOSE)
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Public Sub StockUpdate_SearchAndEntryChecks()
        EnsureMain()
        Ui.Click(Forms.Frm_Main.StockUpdateToolStripMenuItem)
        Dim f = Forms.Frm_Operations_Stock_Update
        Ui.Run(Sub()
                   f.RB_QTY_Less_1.Checked = True
                   f.T_NUM.Text = ""
               End Sub)
        Assert.Contains("QTY is Mandatory", Ui.Click(f.B_Search))
        Ui.Run(Sub()
                   f.RB_Qty_All.Checked = True
                   f.CB_Category_S.Text = Unique("NOCAT")
               End Sub)
        Assert.Contains("Error in selected Category", Ui.Click(f.B_Search))
        ' A quantity the server cannot read fails that search, and the next search still runs.
        Ui.Run(Sub()
                   f.CB_Category_S.Text = ""
                   f.CB_ALL_DATES.Checked = True
                   f.RB_QTY_Less_1.Checked = True
                   f.T_NUM.Text = "5,5"
               End Sub)
        Assert.ThrowsAny(Of Exception)(Sub() Ui.Click(f.B_Search))
        Ui.Run(Sub() f.T_NUM.Text = "5")
        Ui.Click(f.B_Search)
        Assert.Contains("Item Selection is Mandatory", Ui.Click(f.Button1))
        Assert.Contains("Item Selection is Mandatory", Ui.Click(f.B_Print_Barcode))

        ' Prices and quantities take digits and one decimal point; names take no apostrophe.
        Ui.Run(Sub() f.T_Cost_Price_Usd.Text = "")
        Assert.False(Refuses(f.T_Cost_Price_Usd, "5"c))
        Assert.True(Refuses(f.T_Cost_Price_Usd, "a"c))
        Ui.Run(Sub() f.T_Cost_Price_Usd.Text = "5.5")
        Assert.True(Refuses(f.T_Cost_Price_Usd, "."c))
        Assert.False(Refuses(f.T_QTY, "."c))
        Assert.True(Refuses(f.T_Description, "'"c))
        Assert.True(Refuses(f.CB_Brand, "'"c))
        Assert.False(Refuses(f.CB_Brand, "x"c))
        Ui.Click(f.B_CLOSE)
    End Sub

    <Fact>
    Public Sub StockUpdate_SearchCountsEveryLine_WhenPicturesAndThePlaceholderAreMissing()
        EnsureMain()
        Dim bc = Unique("P"), sup = Unique("SUP")
        ReceiveStock(NewSupplier(sup), NewCategoryName(), bc, "Pot " & bc, "4", bc & "X", "Pot " & bc & "X", "3")
        ' Items kept without a picture, on a machine without the gallery's placeholder.
        Exec("update Stock set Image_File_Directory='' where Barcode in (@p0,@p1)", bc, bc & "X")
        Ui.Click(Forms.Frm_Main.StockUpdateToolStripMenuItem)
        Dim f = Forms.Frm_Operations_Stock_Update
        Ui.Run(Sub()
                   f.CB_ALL_DATES.Checked = True
                   f.CB_Show_Image.Checked = True
                   f.T_Description_S.Text = "Pot " & bc
               End Sub)
        IO.File.Move("C:/Backoffice/Gallery/Empty.jpg", "C:/Backoffice/Gallery/Empty.off")
        Try
            Ui.Click(f.B_Search)
        Finally
            IO.File.Move("C:/Backoffice/Gallery/Empty.off", "C:/Backoffice/Gallery/Empty.jpg")
        End Try
        Assert.Equal(3, f.DG.RowCount)
        Assert.Equal(7D, CDec(f.T_Count.Text))
        ' A supplier picked and then erased filters no supplier.
        Exec("update Stock set S_ID=@p0 where Barcode=@p1", NewSupplier(Unique("SUP")), bc & "X")
        Ui.Run(Sub() f.CB_Supplier_S.Text = sup)
        Ui.Click(f.B_Search)
        Assert.Equal(2, f.DG.RowCount)
        Ui.Run(Sub() f.CB_Supplier_S.Text = "")
        Ui.Click(f.B_Search)
        Assert.Equal(3, f.DG.RowCount)
        Ui.Click(f.B_CLOSE)
    End Sub

    <Fact>
    Public Sub PrintMonitor_PrintsEachNewJobOnItsLayout()
        EnsureMain()
        Dim cat = NewCategoryName()
        Dim supplier = NewSupplier(Unique("SUP"))
        Dim bc = Unique("L")
        ReceiveStock(supplier, cat, bc, "Tag " & bc, "2")
        Ui.Click(Forms.Frm_Main.StockUpdateToolStripMenuItem)
        Dim f = Forms.Frm_Operations_Stock_Update
        Ui.Run(Sub()
                   f.CB_ALL_DATES.Checked = True
                   f.T_Barcode.Text = bc
               End Sub)
        Ui.Click(f.B_Search)
        Ui.Run(Sub()
                   f.CB_Secondary_Tag.Checked = True
                   f.T_Qty_Print.Text = "3"
               End Sub)
        Ui.Click(f.B_Print_Barcode)
        Dim monitor = Forms.PrintJobStatusMonitor
        Assert.Equal("Label layout: Tag2", monitor.L_Receiver.Text)
        Assert.StartsWith("3 label(s) sent to the printer", monitor.L_Status.Text)
        Dim spool = monitor.L_Status.Text.Substring(monitor.L_Status.Text.LastIndexOf("(") + 1).TrimEnd(")"c)
        Dim lines = IO.File.ReadAllLines(spool)
        Assert.Equal(3, lines.Length)
        Assert.StartsWith(bc & vbTab & "Tag " & bc & vbTab & "25", lines(0))

        ' A second job while the monitor is still open prints only the new labels.
        Ui.Run(Sub()
                   f.CB_Secondary_Tag.Checked = False
                   f.T_Qty_Print.Text = "1"
               End Sub)
        Ui.Click(f.B_Print_Barcode)
        Assert.True(monitor.Visible)
        Assert.Equal("Label layout: Tag1", monitor.L_Receiver.Text)
        Assert.StartsWith("1 label(s) sent to the printer", monitor.L_Status.Text)
        Assert.Equal(1, monitor.DG_Jobs.Rows.Cast(Of DataGridViewRow).Count(Function(x) Not x.IsNewRow))
        Assert.Equal("Printed", monitor.DG_Jobs("Status", 0).Value)
        Ui.Click(monitor.B_Close)
        Ui.Click(f.B_CLOSE)
    End Sub

#End Region

#Region "E6 warehouse transfer"

    <Fact>
    Public Sub WarehouseTransfer_MovesQuantityBetweenWarehouses()
        EnsureMain()
        Dim cat = NewCategoryName()
        Dim supplier = NewSupplier(Unique("SUP"))
        Dim bc = Unique("W")
        ReceiveStock(supplier, cat, bc, "Jar " & bc, "5")

        Ui.Click(Forms.Frm_Main.WarehouseTransferToolStripMenuItem)
        Dim f = Forms.Frm_Operations_Stock_Transfer
        Assert.True(f.Visible)
        Ui.Run(Sub()
                   f.CB_Warehouse_Source.Text = "Main"
                   f.CB_Warehouse_Target.Text = "Depot"
                   f.T_Barcode.Text = bc
               End Sub)
        PressKey(f.T_Barcode, ChrW(13))
        Assert.Equal("Jar " & bc, f.T_Description.Text)
        Assert.Equal(5D, CDec(f.T_Qty_Source.Text))

        ' The mistake: more than the source warehouse holds.
        Ui.Run(Sub() f.T_Qty_Target.Text = "9")
        Assert.Contains("Error! Target Qty > Source Qty ", Ui.Click(f.B_Submit))
        Assert.Equal(5D, StockQty(bc, "Main"))

        ' First transfer makes the item in the target warehouse, the second adds to it.
        Ui.Run(Sub() f.T_Qty_Target.Text = "2")
        Ui.Click(f.B_Submit)
        Assert.Equal(3D, StockQty(bc, "Main"))
        Assert.Equal(2D, StockQty(bc, "Depot"))
        Ui.Run(Sub() f.T_Qty_Target.Text = "1")
        Ui.Click(f.B_Submit)
        Assert.Equal(2D, StockQty(bc, "Main"))
        Assert.Equal(3D, StockQty(bc, "Depot"))
        Assert.Equal(-3D, CDec(Db.Scalar("select sum(QTY) from Stock_Trace where Barcode=@p0 and Source='Stock Deduct (Transfer)'", bc)))
        Assert.Equal(3D, CDec(Db.Scalar("select sum(QTY) from Stock_Trace where Barcode=@p0 and Source='Stock Add (Transfer)' and Warehouse='Depot'", bc)))
        ' A negative quantity and a missing warehouse are refused.
        Ui.Run(Sub() f.T_Qty_Target.Text = "-1")
        Assert.Contains("Error! Target Qty should be Positive ", Ui.Click(f.B_Submit))
        Ui.Run(Sub() f.CB_Warehouse_Target.Text = "")
        Assert.Contains("Warehouses are mandatory", Ui.Click(f.B_Submit))
        Assert.Equal(2D, StockQty(bc, "Main"))
        ' The same warehouse on both sides, and a barcode typed over the looked-up one without Enter, move nothing.
        Ui.Run(Sub()
                   f.CB_Warehouse_Target.Text = "Main"
                   f.T_Qty_Target.Text = "1"
               End Sub)
        Ui.Click(f.B_Submit)
        Assert.Equal(2D, StockQty(bc, "Main"))
        Ui.Run(Sub()
                   f.CB_Warehouse_Target.Text = "Depot"
                   f.T_Barcode.Text = bc & "X"
               End Sub)
        Assert.Contains("Barcode Doesn't Exist", Ui.Click(f.B_Submit))
        Assert.Equal(2D, StockQty(bc, "Main"))
        Ui.Screenshot("/tmp/parte_warehouse_transfer.png")
        Ui.Click(f.B_CLose)
        Assert.False(f.Visible)
    End Sub

#End Region

#Region "E7 stock transfer to another branch"

    <Fact>
    Public Sub BranchTransfer_TakesItemsOutOfStock_AndIsSaved()
        EnsureMain()
        Dim cat = NewCategoryName()
        Dim supplier = NewSupplier(Unique("SUP"))
        Dim bc1 = Unique("T")
        Dim bc2 = bc1 & "B"
        ReceiveStock(supplier, cat, bc1, "Pen " & bc1, "6", bc2, "Ink " & bc2, "4")

        ' Two transfers left open with nothing in them: one of this shift, one of another shift.
        Dim m = Forms.Frm_Main
        Dim mine = CDec(Db.Scalar("select isnull(max(O_ID),0) from Transfer_Main")) + 1
        Dim sql = "insert into Transfer_Main (O_ID,O_Date,O_Status,Operation_Day,Operation_Day_Order_Id,Shift_ID,total) values (@p0,@p1,'0',@p2,@p3,@p4,'0')"
        Exec(sql, mine, Now, m.T_Operation_Day.Text, m.T_Operation_Day_Order_ID.Text, m.T_Shift_ID.Text)
        Exec(sql, mine + 1, Now, m.T_Operation_Day.Text, m.T_Operation_Day_Order_ID.Text, CDec(Val(m.T_Shift_ID.Text)) + 1)

        Ui.Click(Forms.Frm_Main.StockTransferToolStripMenuItem1)
        Dim look = Forms.Frm_LookUp_Transfers
        Assert.True(look.Visible)
        ' This shift's empty one is closed and not listed; the other shift's stays open.
        Assert.Equal(-1, GridRowOf(look.DG_Open_Orders, 1, mine.ToString))
        Assert.Equal("1", Db.Scalar("select O_Status from Transfer_Main where O_ID=@p0", mine).ToString.Trim)
        Assert.Equal("0", Db.Scalar("select O_Status from Transfer_Main where O_ID=@p0", mine + 1).ToString.Trim)
        Ui.Click(look.B_Save)
        Dim f = Forms.Frm_Operations_Transfer_New
        Assert.True(f.Visible)
        Dim oid = f.T_O_ID.Text
        Assert.Equal("0", Db.Scalar("select O_Status from Transfer_Main where O_ID=@p0", CDec(oid)).ToString.Trim)

        ' The mistake: no quantity.
        Ui.Run(Sub()
                   f.T_Barcode.Text = bc1
                   f.T_Qty.Text = ""
               End Sub)
        Assert.Contains("Qty is mandatory", Ui.Click(f.B_Add))
        Ui.Run(Sub() f.T_Qty.Text = "2")
        Ui.Click(f.B_Add)
        Ui.Run(Sub()
                   f.T_Barcode.Text = bc2
                   f.T_Qty.Text = "3"
               End Sub)
        PressKey(f.T_Barcode, ChrW(13))
        Assert.Equal(4D, StockQty(bc1, "Main"))
        Assert.Equal(1D, StockQty(bc2, "Main"))
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Transfer_Details where O_ID=@p0 and delete_flag='0'", CDec(oid))))
        Ui.Screenshot("/tmp/parte_branch_transfer.png")

        f.S_ID = supplier.ToString
        Assert.Contains("Transfer successfully saved", Ui.Click(f.B_Save))
        Assert.Equal("1", Db.Scalar("select O_Status from Transfer_Main where O_ID=@p0", CDec(oid)).ToString.Trim)
        Assert.Equal(50D, CDec(Db.Scalar("select total from Transfer_Main where O_ID=@p0", CDec(oid))))
    End Sub

#End Region

#Region "E8-E10 inventory count"

    <Fact>
    Public Sub InventoryCount_ResetScanImportAndRemainingReport()
        EnsureMain()
        Dim cat = NewCategoryName()
        Dim supplier = NewSupplier(Unique("SUP"))
        Dim bc1 = Unique("V")
        Dim bc2 = bc1 & "B"
        Dim bc3 = bc1 & "C"
        ReceiveStock(supplier, cat, bc1, "Cup " & bc1, "5", bc2, "Plate " & bc2, "3", bc3, "Bowl " & bc3, "2")

        Ui.Answers.Enqueue(DialogResult.Yes)
        ' E8: Reset && Start New Validation sets every count back to the stock quantity.
        Assert.Contains("Inventory Validation Reset Successfully done.", Ui.Click(Forms.Frm_Main.StartNewValidationToolStripMenuItem))
        Assert.Equal(5D, StockQty(bc1, "Main", "Qty_Inv"))
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Inventory_Validation where delete_flag=0")))

        ' E9: scanning takes the counted units off what remains to be found.
        Ui.Click(Forms.Frm_Main.InventoryValidationToolStripMenuItem1)
        Dim f = Forms.Frm_Inventory_Validation_New
        Assert.True(f.Visible)
        Ui.Run(Sub()
                   f.T_S_Barcode.Text = bc1
                   f.T_QTY.Text = "2"
               End Sub)
        Ui.Click(f.B_Check)
        Assert.Equal(3D, StockQty(bc1, "Main", "Qty_Inv"))
        ' The mistake: a barcode that is not in stock is logged as an error.
        Dim unknown = Unique("NOPE")
        Ui.Run(Sub() f.T_S_Barcode.Text = unknown)
        Assert.Contains(unknown & " Doesn't exist", Ui.Click(f.B_Check))
        Assert.Equal("ERROR NOT IN STOCK", Db.Scalar("select Category from Inventory_Validation where Barcode=@p0", unknown))

        ' The data collector's file: one "barcode,qty" per line.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Unique("collector") & ".txt")
        IO.File.WriteAllLines(file, {bc2 & ",3", bc1 & ",1"})
        Ui.Run(Sub() f.T_Directory.Text = file)
        Ui.Click(f.Button3)
        Assert.Equal(0D, StockQty(bc2, "Main", "Qty_Inv"))
        Assert.Equal(2D, StockQty(bc1, "Main", "Qty_Inv"))
        Assert.Equal(4, CInt(Db.Scalar("select count(*) from Inventory_Validation where delete_flag=0")))
        Assert.Equal(7D, CDec(f.T_Total_Qty.Text))
        ' Counting more than remains is flagged but still taken; a count is given back from the list.
        Ui.Run(Sub()
                   f.T_S_Barcode.Text = bc3
                   f.T_QTY.Text = "3"
               End Sub)
        Assert.Contains("Stock Qty check is > Stock Qty", Ui.Click(f.B_Check))
        Assert.Equal(-1D, StockQty(bc3, "Main", "Qty_Inv"))
        Dim counted = GridRowOf(f.DG, 2, bc3)
        Assert.Contains("Item Returned successfully", ClickCell(f.DG, 0, counted))
        Assert.Equal(2D, StockQty(bc3, "Main", "Qty_Inv"))
        Ui.Screenshot("/tmp/parte_inventory_validation.png")
        Ui.Click(f.Button1)

        ' E10: the remaining-items report lists what was not found yet.
        Ui.Click(Forms.Frm_Main.CheckRemainingItemsReportToolStripMenuItem)
        Dim r = Forms.Frm_Inventory_Validation_Report
        Ui.Run(Sub() r.CB_S_Category.Text = cat)
        Ui.Click(r.Button1)
        Dim listed = r.DG.Rows.Cast(Of DataGridViewRow).Where(Function(x) Not x.IsNewRow).Select(Function(x) x.Cells("Barcode").Value.ToString).ToList()
        Assert.Equal({bc1, bc3}, listed.OrderBy(Function(x) x).ToArray())
        Assert.Equal("4", r.T_Total_Qty.Text)
        Ui.Screenshot("/tmp/parte_remaining_items.png")
        Ui.Click(r.Button5)
    End Sub

    <Fact>
    Public Sub InventoryCount_ReturnGoesBackToTheWarehouseCounted_AndAnEmptyFileImportsNothing()
        EnsureMain()
        Dim bc = Unique("VW")
        ' The same item in two warehouses; the Depot row comes first.
        Exec("insert into Stock (Barcode,Description,Category,QTY,Qty_Inv,Warehouse,delete_Flag) values (@p0,'Jug','',4,4,'Depot','0')", bc)
        Exec("insert into Stock (Barcode,Description,Category,QTY,Qty_Inv,Warehouse,delete_Flag) values (@p0,'Jug','',6,6,'Main','0')", bc)
        Ui.Click(Forms.Frm_Main.InventoryValidationToolStripMenuItem1)
        Dim f = Forms.Frm_Inventory_Validation_New
        Ui.Run(Sub()
                   f.CB_Warehouse.Text = "Main"
                   f.T_S_Barcode.Text = bc
                   f.T_QTY.Text = "2"
               End Sub)
        Ui.Click(f.B_Check)
        Assert.Equal(4D, StockQty(bc, "Main", "Qty_Inv"))
        ' The count given back goes to the warehouse it was taken from.
        Assert.Contains("Item Returned successfully", ClickCell(f.DG, 0, GridRowOf(f.DG, 2, bc)))
        Assert.Equal(6D, StockQty(bc, "Main", "Qty_Inv"))
        Assert.Equal(4D, StockQty(bc, "Depot", "Qty_Inv"))

        ' An empty collector file imports nothing.
        Dim before = CInt(Db.Scalar("select count(*) from Inventory_Validation"))
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Unique("collector") & ".txt")
        IO.File.WriteAllText(file, "")
        Ui.Run(Sub() f.T_Directory.Text = file)
        Ui.Click(f.Button3)
        Assert.Equal(before, CInt(Db.Scalar("select count(*) from Inventory_Validation")))
        Ui.Click(f.Button1)
    End Sub

#End Region

#Region "E11 import stock and clients from CSV"

    <Fact>
    Public Sub ImportCsv_AddsAndUpdatesStock_AndAddsClients()
        EnsureMain()
        Dim cat = NewCategoryName()
        Dim supplier = NewSupplier(Unique("SUP"))
        Dim known = Unique("I")
        Dim fresh = known & "N"
        ReceiveStock(supplier, cat, known, "Mug " & known, "4")

        Dim stockFile = IO.Path.Combine(IO.Path.GetTempPath(), Unique("stock") & ".csv")
        IO.File.WriteAllLines(stockFile, {
            "Barcode,Category,Description,Brand,General1,General2,General3,General4,Choice,Choice2,UOM,Qty,Cost USD,Cost LBP,Selling USD,Selling LBP",
            fresh & "," & cat & ",Spoon " & fresh & ",Acme,,,,,,,pc,4,2,0,6,0",
            known & "," & cat & ",Mug " & known & ",Acme,,,,,,,pc,6,5,0,20,0"})
        Ui.Click(Forms.Frm_Main.MI_Import_Stock_CSV)
        Dim f = Forms.Frm_Import_Excel
        Assert.True(f.Visible)
        ' The mistake: Template2 saving without a supplier.
        Assert.Contains("Supplier is mandatory", Ui.Click(f.Button7))
        Ui.Run(Sub() f.T_Directory.Text = stockFile)
        Ui.Click(f.Button1)
        Assert.Equal(2, f.DG.RowCount - 1)
        Ui.Screenshot("/tmp/parte_import_csv.png")
        Assert.Contains("Stock Successfully saved", Ui.Click(f.Button3))
        Assert.False(f.Visible)
        Dim added = Db.Query("select QTY,Cost_Price_USD,Selling_Price_USd,Description from Stock where Barcode=@p0 and delete_Flag='0'", fresh).Rows(0)
        Assert.Equal(4D, CDec(added("QTY")))
        Assert.Equal("Spoon " & fresh, added("Description"))
        ' The known item keeps one row: quantities add up and the cost is averaged (4 at 10, 6 at 5).
        Dim updated = Db.Query("select QTY,Cost_Price_USD,Selling_Price_USd from Stock where Barcode=@p0 and delete_Flag='0'", known)
        Assert.Equal(1, updated.Rows.Count)
        Assert.Equal(10D, CDec(updated.Rows(0)("QTY")))
        Assert.Equal(7D, CDec(updated.Rows(0)("Cost_Price_USD")))
        Assert.Equal(20D, CDec(updated.Rows(0)("Selling_Price_USd")))

        Dim name1 = Unique("CLI")
        Dim name2 = name1 & "B"
        Dim clientFile = IO.Path.Combine(IO.Path.GetTempPath(), Unique("clients") & ".csv")
        IO.File.WriteAllLines(clientFile, {"Name,Mobile,Mobile2", name1 & ",70111111,", name2 & ",70222222,03333333"})
        Ui.Click(Forms.Frm_Main.MI_Import_Stock_CSV)
        f = Forms.Frm_Import_Excel
        Ui.Run(Sub() f.T_Directory.Text = clientFile)
        Ui.Click(f.Button5)
        Ui.Click(f.Button4)
        Assert.Equal("70111111", Db.Scalar("select Mobile from Clients where Name=@p0", name1))
        Assert.Equal("03333333", Db.Scalar("select Mobile2 from Clients where Name=@p0", name2))
    End Sub

#End Region

End Class
