Imports System.Data.SqlClient
Imports System.Configuration

Partial Public Class Frm_Operations_PO_New
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Receives one item of the stock order straight into stock, in one transaction: the order line
    ''' (Purchase_Order_Details), the stock row (a new row carrying this PO_ID, or the quantity added
    ''' to the live row with this barcode and warehouse, which is what DG_CellContentClick_1 undoes),
    ''' the Stock_Trace row, and its labels queued in Z_Barcode (B_Add empties the queue and
    ''' Print_Barcode only shows PrintJobStatusMonitor). Transaction_Failed tells B_Add the outcome.
    ''' </summary>
    Public Sub Add_Stock_Item()
        Dim Expiry_Date As String
        If CB_Expiry.Checked Then
            Expiry_Flag = "1"
        Else
            Expiry_Flag = "0"
        End If
        Expiry_Date = DTP_Expiry_Date.Value.ToString("yyyy-MM-dd")

        ' The line's cost in the main currency: the main price plus the secondary one converted at
        ' the buying rate, the same way the labels combine the two prices.
        Dim Unit_Cost As Double = CDbl(T_Cost_Price_Usd.Text)
        If CDbl(T_Cost_Price_LBP.Text) <> 0 Then
            If ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
                Unit_Cost += CDbl(T_Cost_Price_LBP.Text) * CDbl(T_Buying_Exchange_Rate.Text)
            Else
                Unit_Cost += CDbl(T_Cost_Price_LBP.Text) / CDbl(T_Buying_Exchange_Rate.Text)
            End If
        End If
        Discount_Percentage = Invoice_Discount
        Price_After_Discount = Math.Round(Unit_Cost * CDbl(T_QTY.Text) * (1 - 0.01 * CDbl(Discount_Percentage)), 2)
        If VAT_Percentage = "" Then VAT_Percentage = "0"
        VAT_Amount = Math.Round(CDbl(Price_After_Discount) * CDbl(VAT_Percentage) / 100, 2)

        Try
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            transaction = con.BeginTransaction()
            Transaction_Failed = "0"

            sql = "Insert into Purchase_Order_Details(UOM,PO_ID,Weight,Barcode,Barcode_Num,S_ID,Description,Category,Brand," &
                "General1,General2,General3,General4,Choice,Choice2,QTY_Original,QTY,QTY_Ordered,Delivery_Date," &
                "Cost_Price_Usd,Cost_Price_LBP,Cost_Price_EUR,Cost_Price_Additional,Selling_Price_USd,Selling_Price_LBP,Selling_Price_EUR," &
                "P_ID,Entry_Date,Last_Modified,last_modified_by,delete_flag,Image_File_Name,Image_File_Directory,Expiry_Date,Expiry_Flag," &
                "QTY_Pack,warehouse,Secondary_Flag,Discounted_Percentage,Price_After_Discount,VAT_Percentage,VAT_Amount,Sale_Discount) VALUES " &
                "(@UOM,@PO_ID,@Weight,@Barcode,@Barcode_Num,@S_ID,@Description,@Category,@Brand," &
                "@General1,@General2,@General3,@General4,@Choice,@Choice2,@QTY,@QTY,'0',@Entry_Date," &
                "@Cost_Price_Usd,@Cost_Price_LBP,@Cost_Price_EUR,'0',@Selling_Price_USd,@Selling_Price_LBP,@Selling_Price_EUR," &
                "'0',@Entry_Date,@Entry_Date,@Last_Modified_by,'0',@Image_File_Name,@Image_File_Directory,@Expiry_Date,@Expiry_Flag," &
                "@QTY_Pack,@Warehouse,@Secondary_Flag,@Discounted_Percentage,@Price_After_Discount,@VAT_Percentage,@VAT_Amount,@Sale_Discount); SELECT SCOPE_IDENTITY()"
            cmd = New SqlCommand(sql, con)
            Add_Item_Parameters()
            cmd.Parameters.AddWithValue("@PO_ID", T_PO_ID.Text)
            cmd.Parameters.AddWithValue("@Barcode_Num", If(Next_Barcode, "0"))
            cmd.Parameters.AddWithValue("@Image_File_Name", If(File_Name, ""))
            cmd.Parameters.AddWithValue("@Image_File_Directory", If(PO_Directory, "") & If(File_Name, ""))
            cmd.Parameters.AddWithValue("@Discounted_Percentage", Discount_Percentage)
            cmd.Parameters.AddWithValue("@Price_After_Discount", Price_After_Discount)
            cmd.Parameters.AddWithValue("@VAT_Percentage", VAT_Percentage)
            cmd.Parameters.AddWithValue("@VAT_Amount", VAT_Amount)
            cmd.Transaction = transaction
            POD_ID = cmd.ExecuteScalar().ToString

            ' The live stock row of this barcode in this warehouse takes the quantity; without one,
            ' the item becomes a new stock row owned by this order.
            sql = "Select id from Stock where Delete_Flag='0' and Barcode=@Barcode and warehouse=@Warehouse order by id desc"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
            cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
            cmd.Transaction = transaction
            Dim Existing As Object = cmd.ExecuteScalar()

            If Existing IsNot Nothing AndAlso Not IsDBNull(Existing) Then
                Inventory_ID = Existing.ToString
                sql = "Update Stock set QTY = QTY + @QTY, Cost_Price_USD=@Cost_Price_Usd, Cost_Price_LBP=@Cost_Price_LBP, Cost_Price_EUR=@Cost_Price_EUR, " &
                    "Selling_Price_USd=@Selling_Price_USd, Selling_Price_LBP=@Selling_Price_LBP, Selling_Price_EUR=@Selling_Price_EUR, " &
                    "Last_Modified=@Entry_Date, Last_Modified_by=@Last_Modified_by where id=@ID"
                cmd = New SqlCommand(sql, con)
                Add_Item_Parameters()
                cmd.Parameters.AddWithValue("@ID", Inventory_ID)
                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()
            Else
                sql = "Insert into Stock(CT_ID,Warehouse,UOM,Qty_Pack,Expiry_Flag,Expiry_Date,POD_ID,PO_ID,Weight,Selling_Labor,Gold_Flag,Secondary_Flag," &
                    "Barcode,Barcode_Num,S_ID,Description,Category,Brand,General1,General2,General3,General4,Choice,Choice2," &
                    "QTY_Original,QTY,QTY_Ordered,Delivery_Date,Cost_Price_USD,Cost_Price_LBP,Cost_Price_EUR,Cost_Price_Additional," &
                    "Selling_Price_USd,Selling_Price_LBP,Selling_Price_EUR,P_ID,Entry_Date,Last_Modified,Last_Modified_by,delete_Flag," &
                    "Image_File_Name,Image_File_Directory,Sale_Discount,Min_Qty) VALUES " &
                    "(@CT_ID,@Warehouse,@UOM,@QTY_Pack,@Expiry_Flag,@Expiry_Date,@POD_ID,@PO_ID,@Weight,'0','0',@Secondary_Flag," &
                    "@Barcode,@Barcode_Num,@S_ID,@Description,@Category,@Brand,@General1,@General2,@General3,@General4,@Choice,@Choice2," &
                    "@QTY,@QTY,'0',@Entry_Date,@Cost_Price_Usd,@Cost_Price_LBP,@Cost_Price_EUR,'0'," &
                    "@Selling_Price_USd,@Selling_Price_LBP,@Selling_Price_EUR,'0',@Entry_Date,@Entry_Date,@Last_Modified_by,'0'," &
                    "@Image_File_Name,@Image_File_Directory,@Sale_Discount,@Min_Qty); SELECT SCOPE_IDENTITY()"
                cmd = New SqlCommand(sql, con)
                Add_Item_Parameters()
                cmd.Parameters.AddWithValue("@CT_ID", If(CT_ID, ""))
                cmd.Parameters.AddWithValue("@POD_ID", POD_ID)
                cmd.Parameters.AddWithValue("@PO_ID", T_PO_ID.Text)
                cmd.Parameters.AddWithValue("@Barcode_Num", If(Next_Barcode, "0"))
                cmd.Parameters.AddWithValue("@Image_File_Name", If(File_Name, ""))
                cmd.Parameters.AddWithValue("@Image_File_Directory", "")
                cmd.Parameters.AddWithValue("@Min_Qty", T_Minimum_Qty.Text)
                cmd.Transaction = transaction
                Inventory_ID = cmd.ExecuteScalar().ToString
            End If

            sql = "Insert into Stock_Trace(CT_ID,Warehouse,UOM,Qty_Pack,Expiry_Flag,Expiry_Date,Barcode,Weight,Secondary_Flag,S_ID," &
                "Description,Category,Brand,General1,General2,General3,General4,Choice,Choice2,QTY_Original,QTY,QTY_Ordered,Delivery_Date," &
                "Cost_Price_Usd,Cost_Price_LBP,Cost_Price_Eur,Cost_Price_Additional,Selling_Price_USd,Selling_Price_LBP,Selling_Price_Eur," &
                "P_ID,Entry_Date,Last_Modified,Last_Modified_by,Delete_Flag,Source,VAT_Amount,Discount_Percentage,Sale_Discount) VALUES " &
                "(@CT_ID,@Warehouse,@UOM,@QTY_Pack,@Expiry_Flag,@Expiry_Date,@Barcode,@Weight,@Secondary_Flag,@S_ID," &
                "@Description,@Category,@Brand,@General1,@General2,@General3,@General4,@Choice,@Choice2,@QTY,@QTY,'0',@Entry_Date," &
                "@Cost_Price_Usd,@Cost_Price_LBP,@Cost_Price_EUR,'0',@Selling_Price_USd,@Selling_Price_LBP,@Selling_Price_EUR," &
                "'0',@Entry_Date,@Entry_Date,@Last_Modified_by,'0','PO',@VAT_Amount,@Discount_Percentage,@Sale_Discount)"
            cmd = New SqlCommand(sql, con)
            Add_Item_Parameters()
            cmd.Parameters.AddWithValue("@CT_ID", If(CT_ID, ""))
            cmd.Parameters.AddWithValue("@VAT_Amount", VAT_Amount)
            cmd.Parameters.AddWithValue("@Discount_Percentage", Discount_Percentage)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()

            ' One label per unit, priced like Print_Barcode_All prices the grid rows.
            Label_Prices(CDbl(T_Selling_Price_USD.Text), CDbl(T_Selling_Price_LBP.Text))
            Price = Replace(Format(CDbl(Price), "Standard"), ".00", "")
            Equivalent_Price = Replace(Format(CDbl(Equivalent_Price), "Standard"), ".00", "")
            If CB_No_Price.Checked Then
                Price = ""
                Equivalent_Price = ""
            End If
            Dim Labels As Integer = CInt(Math.Ceiling(CDbl(T_QTY.Text)))
            For c As Integer = 1 To Labels
                sql = "insert into Z_Barcode (Barcode,Description,Price,Selling_Labor,Weight,Other1,Other2,General1,General2,General3,General4," &
                    "UOM,Qty_Pack,Expiry_Flag,Expiry_Date) values (@Barcode,@Description,@Price,@Selling_Labor,@Weight,@Choice,@Choice2," &
                    "@General1,@General2,@General3,@General4,@UOM,@QTY_Pack,@Expiry_Flag,@Expiry_Date)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
                cmd.Parameters.AddWithValue("@Description", T_Description.Text)
                cmd.Parameters.AddWithValue("@Price", Price)
                If CDbl(T_Weight.Text) = 0 Then
                    cmd.Parameters.AddWithValue("@Selling_Labor", Equivalent_Price)
                    cmd.Parameters.AddWithValue("@Weight", DBNull.Value)
                Else
                    cmd.Parameters.AddWithValue("@Selling_Labor", DBNull.Value)
                    cmd.Parameters.AddWithValue("@Weight", T_Weight.Text & "g")
                End If
                cmd.Parameters.AddWithValue("@Choice", CB_Choice.Text)
                cmd.Parameters.AddWithValue("@Choice2", T_Choice2.Text)
                cmd.Parameters.AddWithValue("@General1", CB_General1.Text)
                cmd.Parameters.AddWithValue("@General2", CB_General2.Text)
                cmd.Parameters.AddWithValue("@General3", CB_General3.Text)
                cmd.Parameters.AddWithValue("@General4", CB_General4.Text)
                cmd.Parameters.AddWithValue("@UOM", CB_UOM.Text)
                cmd.Parameters.AddWithValue("@QTY_Pack", T_Qty_Pack.Text)
                cmd.Parameters.AddWithValue("@Expiry_Flag", Expiry_Flag)
                cmd.Parameters.AddWithValue("@Expiry_Date", Expiry_Date)
                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()
            Next

            transaction.Commit()
        Catch ex As Exception
            Try
                If transaction IsNot Nothing Then
                    transaction.Rollback()
                End If
            Catch
            End Try
            Transaction_Failed = "1"
            Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")
        Finally
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
        End Try
        If Transaction_Failed <> "0" Then
            Exit Sub
        End If

        If Expiry_Flag = "1" Then
            Cls_Stock_Expiry_Update.FnStockExpiryRefresh(T_Barcode.Text, T_QTY.Text, Expiry_Date, CB_Warehouse.Text, "Add", "Purchase Order")
        End If

        ' The picture is copied into the order's folder and the item's folder, then both rows point
        ' at their copy, as Frm_Operations_Purchase_Order does for its lines.
        If Not File_Name = "" Then
            PO_Directory = ConfigurationManager.AppSettings.Get("PO_Directory")
            Create_Image_Purchase_Order()
            Image_Directory = ConfigurationManager.AppSettings.Get("STOCK_Directory")
            Create_Image()
            sql = "Update Purchase_Order_Details set Image_File_Name=@Image_File_Name,Image_File_Directory=@PO_Image where ID=@POD_ID;" &
                "Update Stock set Image_File_Name=@Image_File_Name,Image_File_Directory=@Stock_Image where id=@Stock_ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Image_File_Name", File_Name)
            cmd.Parameters.AddWithValue("@PO_Image", PO_Directory & File_Name)
            cmd.Parameters.AddWithValue("@Stock_Image", Image_Directory & File_Name)
            cmd.Parameters.AddWithValue("@POD_ID", POD_ID)
            cmd.Parameters.AddWithValue("@Stock_ID", Inventory_ID)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        End If
    End Sub

    ''' <summary>
    ''' The label's price in the main currency and its equivalent in the secondary one, each the two
    ''' selling prices combined at the selling rate (a price of 0 needs no conversion).
    ''' </summary>
    Private Sub Label_Prices(Sell_Main As Double, Sell_Secondary As Double)
        Dim Divide As Boolean = ConfigurationManager.AppSettings.Get("Currency Control") <> "Multiply"
        Price = Sell_Main
        Equivalent_Price = Sell_Secondary
        If Sell_Secondary <> 0 Then
            Price = Sell_Main + If(Divide, Sell_Secondary / Frm_Main.LBP_RATE_SELL, Sell_Secondary * Frm_Main.LBP_RATE_SELL)
        End If
        If Sell_Main <> 0 Then
            Equivalent_Price = Sell_Secondary + If(Divide, Sell_Main * Frm_Main.LBP_RATE_SELL, Sell_Main / Frm_Main.LBP_RATE_SELL)
        End If
    End Sub

    ''' <summary>
    ''' The values every Add_Stock_Item statement takes from the item fields, added to cmd.
    ''' </summary>
    Private Sub Add_Item_Parameters()
        cmd.Parameters.AddWithValue("@UOM", CB_UOM.Text)
        cmd.Parameters.AddWithValue("@Weight", T_Weight.Text)
        cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
        cmd.Parameters.AddWithValue("@S_ID", If(S_ID, ""))
        cmd.Parameters.AddWithValue("@Description", T_Description.Text)
        cmd.Parameters.AddWithValue("@Category", CB_Category.Text)
        cmd.Parameters.AddWithValue("@Brand", CB_Brand.Text)
        cmd.Parameters.AddWithValue("@General1", CB_General1.Text)
        cmd.Parameters.AddWithValue("@General2", CB_General2.Text)
        cmd.Parameters.AddWithValue("@General3", CB_General3.Text)
        cmd.Parameters.AddWithValue("@General4", CB_General4.Text)
        cmd.Parameters.AddWithValue("@Choice", CB_Choice.Text)
        cmd.Parameters.AddWithValue("@Choice2", T_Choice2.Text)
        cmd.Parameters.AddWithValue("@QTY", T_QTY.Text)
        cmd.Parameters.AddWithValue("@Entry_Date", If(Entry_Date, ""))
        cmd.Parameters.AddWithValue("@Cost_Price_Usd", T_Cost_Price_Usd.Text)
        cmd.Parameters.AddWithValue("@Cost_Price_LBP", T_Cost_Price_LBP.Text)
        cmd.Parameters.AddWithValue("@Cost_Price_EUR", T_Cost_Price_EUR.Text)
        cmd.Parameters.AddWithValue("@Selling_Price_USd", T_Selling_Price_USD.Text)
        cmd.Parameters.AddWithValue("@Selling_Price_LBP", T_Selling_Price_LBP.Text)
        cmd.Parameters.AddWithValue("@Selling_Price_EUR", T_Selling_Price_EUR.Text)
        cmd.Parameters.AddWithValue("@Last_Modified_by", Frm_Login.T_USER.Text.ToUpper)
        cmd.Parameters.AddWithValue("@Expiry_Flag", Expiry_Flag)
        cmd.Parameters.AddWithValue("@Expiry_Date", DTP_Expiry_Date.Value.ToString("yyyy-MM-dd"))
        cmd.Parameters.AddWithValue("@QTY_Pack", T_Qty_Pack.Text)
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        cmd.Parameters.AddWithValue("@Secondary_Flag", If(Secondary_Flag, "0"))
        cmd.Parameters.AddWithValue("@Sale_Discount", T_SALES_DISCOUNT.Text)
    End Sub
End Class
