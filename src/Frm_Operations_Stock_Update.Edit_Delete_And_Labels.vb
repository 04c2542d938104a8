Imports System.Data.SqlClient
Imports System.Configuration

Partial Public Class Frm_Operations_Stock_Update
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the clicked stock row (row 0 when B_Search_Click calls it with Nothing after a single
    ''' hit) into the detail fields. Column positions follow B_Search_Click's select list: 2
    ''' Entry_Date, 3 Barcode ... 11 QTY ... 18 supplier name, 19 supplier id ... 28 stock id. The
    ''' loaded quantity and cost are kept for B_Update_Click and the delete button.
    ''' </summary>
    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        Dim i As Integer
        If e Is Nothing Then
            i = 0
        Else
            i = e.RowIndex
        End If
        If i < 0 Or i >= DG.RowCount - 1 Then
            Exit Sub
        End If
        Stock_ID = DG.Item(28, i).Value.ToString
        Barcode = DG.Item(3, i).Value.ToString
        L_Barcode.Text = Barcode
        Entry_Date = DG.Item(2, i).Value.ToString
        Try
            DTP_Entry_Date.Value = CDate(Entry_Date)
        Catch
        End Try
        T_Description.Text = DG.Item(4, i).Value.ToString
        CB_Category.Text = DG.Item(5, i).Value.ToString
        CB_General1.Text = DG.Item(6, i).Value.ToString
        CB_General2.Text = DG.Item(7, i).Value.ToString
        CB_General3.Text = DG.Item(8, i).Value.ToString
        CB_General4.Text = DG.Item(9, i).Value.ToString
        CB_Choice.Text = DG.Item(10, i).Value.ToString
        QTY = DG.Item(11, i).Value.ToString
        T_QTY.Text = QTY
        ' Set after CB_Choice, whose TextChanged may recompute the cost when choice coding is on.
        Cost_Price_Usd = DG.Item(12, i).Value.ToString
        T_Cost_Price_Usd.Text = Cost_Price_Usd
        T_Cost_Price_LBP.Text = DG.Item(13, i).Value.ToString
        T_Cost_Price_EUR.Text = DG.Item(14, i).Value.ToString
        T_Selling_Price_USD.Text = DG.Item(15, i).Value.ToString
        T_Selling_Price_LBP.Text = DG.Item(16, i).Value.ToString
        T_Selling_Price_EUR.Text = DG.Item(17, i).Value.ToString
        CB_Supplier.Text = DG.Item(18, i).Value.ToString
        S_ID = DG.Item(19, i).Value.ToString
        T_S_ID.Text = S_ID
        CB_Brand.Text = DG.Item(20, i).Value.ToString
        T_Weight.Text = DG.Item(21, i).Value.ToString
        T_Choice2.Text = DG.Item(22, i).Value.ToString
        File_Name = DG.Item(23, i).Value.ToString
        Directory = DG.Item(24, i).Value.ToString
        CB_Secondary_Tag.Checked = (DG.Item(25, i).Value.ToString.Trim = "1")
        CB_UOM.Text = DG.Item(26, i).Value.ToString
        T_Cost_Price_Additional.Text = DG.Item(27, i).Value.ToString
        CB_Warehouse.Text = DG.Item(29, i).Value.ToString
        T_Qty_Pack.Text = DG.Item(30, i).Value.ToString
        Expiry_Flag = DG.Item(31, i).Value.ToString.Trim
        CB_Expiry.Checked = (Expiry_Flag = "1")
        Try
            DTP_Expiry_Date.Value = CDate(DG.Item(32, i).Value)
        Catch
        End Try
        CT_ID = DG.Item(33, i).Value.ToString
        T_SALES_DISCOUNT.Text = DG.Item(35, i).Value.ToString
        T_Minimum_Qty.Text = DG.Item(36, i).Value.ToString
        Try
            If ConfigurationManager.AppSettings.Get("Images Location") = "DB" Then
                Dim ms As New System.IO.MemoryStream(DirectCast(DG.Item(1, i).Value, Byte()))
                PB_Gallery1.BackgroundImage = Image.FromStream(ms)
            Else
                ' Read through a managed stream: under Mono, FromFile hands the "\" in the path to GDI+ unmapped.
                PB_Gallery1.BackgroundImage = Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(Directory)))
            End If
            PB_Gallery1.BackgroundImageLayout = ImageLayout.Stretch
        Catch
            PB_Gallery1.BackgroundImage = Nothing
        End Try
        ' As the stock order screen does for a known item, the item's other barcodes are listed and
        ' can be added to.
        Load_Multiple_Barcodes_Grid()
        Panel3.Visible = True
        ' The detail panel starts disabled and opens for editing once an item is chosen.
        P_Details.Enabled = True
    End Sub

    Sub Load_Multiple_Barcodes_Grid()
        Try
            sql = " Select ID,Barcode,Multiple_Barcode from Stock_Multiple_Barcodes Where Barcode=@Barcode and Delete_Flag='0' "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Barcode", If(Barcode, ""))
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.Fill(dt)
            con.Close()
            DG_Multiple_Barcodes.DataSource = dt
            DG_Multiple_Barcodes.Columns("ID").Visible = False
            DG_Multiple_Barcodes.Columns("Barcode").Visible = False
        Catch
            ' As in the stock order screen, a list that cannot be shown leaves the item usable.
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Saves the detail fields back to the selected stock row. A changed quantity is traced in
    ''' Stock_Trace (and in the expiry batch for expiry items); with SUPPLIER ADJUSTMENT ticked the
    ''' supplier account takes the difference at the cost price.
    ''' </summary>
    Private Sub B_Update_Click(sender As Object, e As EventArgs) Handles B_Update.Click
        If Stock_ID = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Item Selection is Mandatory")
            Exit Sub
        End If
        If T_Description.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Description Is Mandatory")
            Exit Sub
        End If
        If CT_ID = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Category Is Mandatory")
            Exit Sub
        End If
        If T_QTY.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Qty Is Mandatory")
            Exit Sub
        End If
        If T_Cost_Price_Usd.Text = "" Then T_Cost_Price_Usd.Text = "0"
        If T_Cost_Price_LBP.Text = "" Then T_Cost_Price_LBP.Text = "0"
        If T_Cost_Price_EUR.Text = "" Then T_Cost_Price_EUR.Text = "0"
        If T_Cost_Price_Additional.Text = "" Then T_Cost_Price_Additional.Text = "0"
        If T_Selling_Price_USD.Text = "" Then T_Selling_Price_USD.Text = "0"
        If T_Selling_Price_LBP.Text = "" Then T_Selling_Price_LBP.Text = "0"
        If T_Selling_Price_EUR.Text = "" Then T_Selling_Price_EUR.Text = "0"
        If T_Weight.Text = "" Then T_Weight.Text = "0"
        If T_Qty_Pack.Text = "" Then T_Qty_Pack.Text = T_QTY.Text
        If T_SALES_DISCOUNT.Text = "" Then T_SALES_DISCOUNT.Text = "0"
        If T_Minimum_Qty.Text = "" Then T_Minimum_Qty.Text = "0"
        If CB_Secondary_Tag.Checked Then Secondary_Flag = "1" Else Secondary_Flag = "0"
        If CB_Expiry.Checked Then Expiry_Flag = "1" Else Expiry_Flag = "0"
        Dim Expiry_Date As String = DTP_Expiry_Date.Value.ToString("yyyy-MM-dd")
        Dim Now_Date As String = Now
        Qty_Deducted = CDbl(If(QTY = "", "0", QTY)) - CDbl(T_QTY.Text)

        ' A newly chosen picture is copied into the item's folder in the stock gallery.
        Dim Image_Path As String = Directory
        If File_Name <> "" And ConfigurationManager.AppSettings.Get("Images Location") <> "DB" Then
            Image_Directory = ConfigurationManager.AppSettings.Get("STOCK_Directory") & Stock_ID & "\"
            If Directory <> Image_Directory & File_Name Then
                Try
                    If Not System.IO.Directory.Exists(Image_Directory) Then System.IO.Directory.CreateDirectory(Image_Directory)
                    Cls_Image_Compress_Save.Image_Compress_Save(Directory, Image_Directory, File_Name)
                    Image_Path = Image_Directory & File_Name
                Catch
                End Try
            End If
        End If

        Try
            con.Open()
            transaction = con.BeginTransaction()
            Transaction_Failed = "0"

            sql = "Update Stock set S_ID=@S_ID, Description=@Description, Category=@Category, CT_ID=@CT_ID, Brand=@Brand, " &
                "General1=@General1, General2=@General2, General3=@General3, General4=@General4, Choice=@Choice, Choice2=@Choice2, " &
                "QTY=@QTY, Cost_Price_USD=@Cost_Price_Usd, Cost_Price_LBP=@Cost_Price_LBP, Cost_Price_EUR=@Cost_Price_EUR, " &
                "Cost_Price_Additional=@Cost_Price_Additional, Selling_Price_USd=@Selling_Price_USd, Selling_Price_LBP=@Selling_Price_LBP, " &
                "Selling_Price_EUR=@Selling_Price_EUR, Weight=@Weight, UOM=@UOM, Warehouse=@Warehouse, QTY_PACK=@QTY_Pack, " &
                "Expiry_Flag=@Expiry_Flag, Expiry_Date=@Expiry_Date, Secondary_Flag=@Secondary_Flag, Sale_Discount=@Sale_Discount, " &
                "Min_Qty=@Min_Qty, Image_File_Name=@Image_File_Name, Image_File_Directory=@Image_File_Directory, " &
                "Last_Modified=@Last_Modified, Last_Modified_by=@Last_Modified_by where ID=@ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@S_ID", If(S_ID, ""))
            cmd.Parameters.AddWithValue("@Description", T_Description.Text)
            cmd.Parameters.AddWithValue("@Category", CB_Category.Text)
            cmd.Parameters.AddWithValue("@CT_ID", CT_ID)
            cmd.Parameters.AddWithValue("@Brand", CB_Brand.Text)
            cmd.Parameters.AddWithValue("@General1", CB_General1.Text)
            cmd.Parameters.AddWithValue("@General2", CB_General2.Text)
            cmd.Parameters.AddWithValue("@General3", CB_General3.Text)
            cmd.Parameters.AddWithValue("@General4", CB_General4.Text)
            cmd.Parameters.AddWithValue("@Choice", CB_Choice.Text)
            cmd.Parameters.AddWithValue("@Choice2", T_Choice2.Text)
            cmd.Parameters.AddWithValue("@QTY", T_QTY.Text)
            cmd.Parameters.AddWithValue("@Cost_Price_Usd", T_Cost_Price_Usd.Text)
            cmd.Parameters.AddWithValue("@Cost_Price_LBP", T_Cost_Price_LBP.Text)
            cmd.Parameters.AddWithValue("@Cost_Price_EUR", T_Cost_Price_EUR.Text)
            cmd.Parameters.AddWithValue("@Cost_Price_Additional", T_Cost_Price_Additional.Text)
            cmd.Parameters.AddWithValue("@Selling_Price_USd", T_Selling_Price_USD.Text)
            cmd.Parameters.AddWithValue("@Selling_Price_LBP", T_Selling_Price_LBP.Text)
            cmd.Parameters.AddWithValue("@Selling_Price_EUR", T_Selling_Price_EUR.Text)
            cmd.Parameters.AddWithValue("@Weight", T_Weight.Text)
            cmd.Parameters.AddWithValue("@UOM", CB_UOM.Text)
            cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
            cmd.Parameters.AddWithValue("@QTY_Pack", T_Qty_Pack.Text)
            cmd.Parameters.AddWithValue("@Expiry_Flag", Expiry_Flag)
            cmd.Parameters.AddWithValue("@Expiry_Date", Expiry_Date)
            cmd.Parameters.AddWithValue("@Secondary_Flag", Secondary_Flag)
            cmd.Parameters.AddWithValue("@Sale_Discount", T_SALES_DISCOUNT.Text)
            cmd.Parameters.AddWithValue("@Min_Qty", T_Minimum_Qty.Text)
            cmd.Parameters.AddWithValue("@Image_File_Name", If(File_Name, ""))
            cmd.Parameters.AddWithValue("@Image_File_Directory", If(Image_Path, ""))
            cmd.Parameters.AddWithValue("@Last_Modified", Now_Date)
            cmd.Parameters.AddWithValue("@Last_Modified_by", Frm_Login.T_USER.Text.ToUpper)
            cmd.Parameters.AddWithValue("@ID", Stock_ID)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()

            If CDbl(Qty_Deducted) <> 0 Then
                Insert_Trace(-CDbl(Qty_Deducted), "Stock Update", Now_Date)
                If CB_Supplier_Account_Adjustment.Checked Then
                    Adjust_Supplier(-CDbl(Qty_Deducted) * CDbl(T_Cost_Price_Usd.Text), "Stock Update", Now_Date)
                End If
            End If
            transaction.Commit()
        Catch ex As Exception
            Try
                transaction.Rollback()
            Catch
            End Try
            Transaction_Failed = "1"
            Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")
        Finally
            If con.State = ConnectionState.Open Then con.Close()
        End Try
        If Transaction_Failed = "0" Then
            If Expiry_Flag = "1" And CDbl(Qty_Deducted) <> 0 Then
                Cls_Stock_Expiry_Update.FnStockExpiryRefresh(Barcode, Math.Abs(CDbl(Qty_Deducted)), Expiry_Date, CB_Warehouse.Text,
                    If(CDbl(Qty_Deducted) > 0, "Deduct", "Add"), "Stock Update")
            End If
            QTY = T_QTY.Text
            Cls_Other_Functions.LocalizedMsgBox("Updated Successfully")
            B_Search_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Delete Item: marks the selected stock row deleted and traces its quantity out; with SUPPLIER
    ''' ADJUSTMENT ticked the supplier account is debited the quantity at cost.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Stock_ID = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Item Selection is Mandatory")
            Exit Sub
        End If
        Dim Response = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete the Selected Entry ?",
            MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Delete !")
        If Response <> vbYes Then
            Exit Sub
        End If
        Dim Now_Date As String = Now
        Try
            con.Open()
            transaction = con.BeginTransaction()
            Transaction_Failed = "0"
            sql = "Update Stock set delete_Flag='1', Delete_Date=@Delete_Date, Delete_User=@Delete_User where ID=@ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Delete_Date", Now_Date)
            cmd.Parameters.AddWithValue("@Delete_User", Frm_Login.T_USER.Text.ToUpper)
            cmd.Parameters.AddWithValue("@ID", Stock_ID)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()
            Insert_Trace(-CDbl(If(QTY = "", "0", QTY)), "Stock Delete", Now_Date)
            If CB_Supplier_Account_Adjustment.Checked Then
                Total_Cost = CDbl(If(QTY = "", "0", QTY)) * CDbl(If(Cost_Price_Usd = "", "0", Cost_Price_Usd))
                Adjust_Supplier(-CDbl(Total_Cost), "Stock Delete", Now_Date)
            End If
            transaction.Commit()
        Catch ex As Exception
            Try
                transaction.Rollback()
            Catch
            End Try
            Transaction_Failed = "1"
            Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")
        Finally
            If con.State = ConnectionState.Open Then con.Close()
        End Try
        If Transaction_Failed = "0" Then
            If Expiry_Flag = "1" Then
                Cls_Stock_Expiry_Update.FnStockExpiryRefresh(Barcode, QTY, DTP_Expiry_Date.Value.ToString("yyyy-MM-dd"), CB_Warehouse.Text, "Deduct", "Stock Delete")
            End If
            Stock_ID = ""
            P_Details.Enabled = False
            Cls_Other_Functions.LocalizedMsgBox("Deleted Successfully")
            B_Search_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' One Stock_Trace row for the selected item with the given quantity, inside the open
    ''' transaction.
    ''' </summary>
    Private Sub Insert_Trace(Trace_Qty As Double, Source As String, Now_Date As String)
        sql = "Insert into Stock_Trace(CT_ID,Warehouse,UOM,Barcode,S_ID,Description,Category,Brand,General1,General2,General3,General4," &
            "Choice,Choice2,QTY,Cost_Price_Usd,Cost_Price_LBP,Cost_Price_Eur,Selling_Price_USd,Selling_Price_LBP,Selling_Price_Eur," &
            "Entry_Date,Last_Modified,Last_Modified_by,Delete_Flag,Source) VALUES (@CT_ID,@Warehouse,@UOM,@Barcode,@S_ID,@Description," &
            "@Category,@Brand,@General1,@General2,@General3,@General4,@Choice,@Choice2,@QTY,@Cost_Price_Usd,@Cost_Price_LBP,@Cost_Price_EUR," &
            "@Selling_Price_USd,@Selling_Price_LBP,@Selling_Price_EUR,@Entry_Date,@Entry_Date,@Last_Modified_by,'0',@Source)"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@CT_ID", If(CT_ID = "", CObj(DBNull.Value), CT_ID))
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        cmd.Parameters.AddWithValue("@UOM", CB_UOM.Text)
        cmd.Parameters.AddWithValue("@Barcode", If(Barcode, ""))
        cmd.Parameters.AddWithValue("@S_ID", If(S_ID = "", CObj(DBNull.Value), S_ID))
        cmd.Parameters.AddWithValue("@Description", T_Description.Text)
        cmd.Parameters.AddWithValue("@Category", CB_Category.Text)
        cmd.Parameters.AddWithValue("@Brand", CB_Brand.Text)
        cmd.Parameters.AddWithValue("@General1", CB_General1.Text)
        cmd.Parameters.AddWithValue("@General2", CB_General2.Text)
        cmd.Parameters.AddWithValue("@General3", CB_General3.Text)
        cmd.Parameters.AddWithValue("@General4", CB_General4.Text)
        cmd.Parameters.AddWithValue("@Choice", CB_Choice.Text)
        cmd.Parameters.AddWithValue("@Choice2", T_Choice2.Text)
        cmd.Parameters.AddWithValue("@QTY", Trace_Qty)
        cmd.Parameters.AddWithValue("@Cost_Price_Usd", Val(T_Cost_Price_Usd.Text))
        cmd.Parameters.AddWithValue("@Cost_Price_LBP", Val(T_Cost_Price_LBP.Text))
        cmd.Parameters.AddWithValue("@Cost_Price_EUR", Val(T_Cost_Price_EUR.Text))
        cmd.Parameters.AddWithValue("@Selling_Price_USd", Val(T_Selling_Price_USD.Text))
        cmd.Parameters.AddWithValue("@Selling_Price_LBP", Val(T_Selling_Price_LBP.Text))
        cmd.Parameters.AddWithValue("@Selling_Price_EUR", Val(T_Selling_Price_EUR.Text))
        cmd.Parameters.AddWithValue("@Entry_Date", Now_Date)
        cmd.Parameters.AddWithValue("@Last_Modified_by", Frm_Login.T_USER.Text.ToUpper)
        cmd.Parameters.AddWithValue("@Source", Source)
        cmd.Transaction = transaction
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Moves the item's supplier balance by Amount (positive: more is owed, booked as credit;
    ''' negative: booked as debit) and writes the statement line, inside the open transaction.
    ''' </summary>
    Private Sub Adjust_Supplier(Amount As Double, Reference As String, Now_Date As String)
        sql = "Select Account_Balance from Suppliers where ID=@S_ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@S_ID", S_ID)
        cmd.Transaction = transaction
        Dim Before As Object = cmd.ExecuteScalar()
        Dim Balance_Before As Double = If(Before Is Nothing OrElse IsDBNull(Before), 0, CDbl(Before))
        Total_Amount = Balance_Before + Amount
        sql = "Update Suppliers set Account_Balance=@Account_Balance where ID=@S_ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Account_Balance", Total_Amount)
        cmd.Parameters.AddWithValue("@S_ID", S_ID)
        cmd.Transaction = transaction
        cmd.ExecuteNonQuery()
        sql = "Insert Into Supplier_Statement (Warehouse,Entry_date,Debit,Credit,balance_before,Balance_After,Reference,S_ID,R_ID,Priority) " &
            "values (@Warehouse,@Entry_Date,@Debit,@Credit,@Balance_Before,@Balance_After,@Reference,@S_ID,@R_ID,'2')"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        cmd.Parameters.AddWithValue("@Entry_Date", Now_Date)
        cmd.Parameters.AddWithValue("@Debit", If(Amount < 0, -Amount, 0))
        cmd.Parameters.AddWithValue("@Credit", If(Amount > 0, Amount, 0))
        cmd.Parameters.AddWithValue("@Balance_Before", Balance_Before)
        cmd.Parameters.AddWithValue("@Balance_After", Total_Amount)
        cmd.Parameters.AddWithValue("@Reference", Reference)
        cmd.Parameters.AddWithValue("@S_ID", S_ID)
        cmd.Parameters.AddWithValue("@R_ID", Stock_ID)
        cmd.Transaction = transaction
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Queues one label row in Z_Barcode, priced like the purchase-order labels.
    ''' </summary>
    Private Sub Queue_Label(Label_Barcode As String, Label_Description As String, Sell_USD As String, Sell_LBP As String,
                            Label_Weight As String, Label_Choice As String, Label_Choice2 As String, G1 As String, G2 As String,
                            G3 As String, G4 As String, Label_UOM As String, Label_Qty_Pack As String, Label_Expiry_Flag As String,
                            Label_Expiry_Date As Object)
        ' Each price is the two selling prices combined at the selling rate; a price of 0 needs no
        ' conversion.
        Dim Divide As Boolean = ConfigurationManager.AppSettings.Get("Currency Control") <> "Multiply"
        Price = Val(Sell_USD)
        equivalent_Price = Val(Sell_LBP)
        If Val(Sell_LBP) <> 0 Then
            Price = Val(Sell_USD) + If(Divide, Val(Sell_LBP) / Frm_Main.LBP_RATE_SELL, Val(Sell_LBP) * Frm_Main.LBP_RATE_SELL)
        End If
        If Val(Sell_USD) <> 0 Then
            equivalent_Price = Val(Sell_LBP) + If(Divide, Val(Sell_USD) * Frm_Main.LBP_RATE_SELL, Val(Sell_USD) / Frm_Main.LBP_RATE_SELL)
        End If
        Price = Replace(Format(CDbl(Price), "Standard"), ".00", "")
        equivalent_Price = Replace(Format(CDbl(equivalent_Price), "Standard"), ".00", "")
        If CB_No_Price.Checked Then
            Price = ""
            equivalent_Price = ""
        End If
        sql = "insert into Z_Barcode (Barcode,Description,Price,Selling_Labor,Weight,Other1,Other2,General1,General2,General3,General4," &
            "UOM,Qty_Pack,Expiry_Flag,Expiry_Date) values (@Barcode,@Description,@Price,@Selling_Labor,@Weight,@Other1,@Other2," &
            "@General1,@General2,@General3,@General4,@UOM,@Qty_Pack,@Expiry_Flag,@Expiry_Date)"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Barcode", Label_Barcode)
        cmd.Parameters.AddWithValue("@Description", Label_Description)
        cmd.Parameters.AddWithValue("@Price", Price)
        If Val(Label_Weight) = 0 Then
            cmd.Parameters.AddWithValue("@Selling_Labor", equivalent_Price)
            cmd.Parameters.AddWithValue("@Weight", DBNull.Value)
        Else
            cmd.Parameters.AddWithValue("@Selling_Labor", DBNull.Value)
            cmd.Parameters.AddWithValue("@Weight", Label_Weight & "g")
        End If
        cmd.Parameters.AddWithValue("@Other1", Label_Choice)
        cmd.Parameters.AddWithValue("@Other2", Label_Choice2)
        cmd.Parameters.AddWithValue("@General1", G1)
        cmd.Parameters.AddWithValue("@General2", G2)
        cmd.Parameters.AddWithValue("@General3", G3)
        cmd.Parameters.AddWithValue("@General4", G4)
        cmd.Parameters.AddWithValue("@UOM", Label_UOM)
        cmd.Parameters.AddWithValue("@Qty_Pack", If(IsNumeric(Label_Qty_Pack), CObj(Label_Qty_Pack), DBNull.Value))
        cmd.Parameters.AddWithValue("@Expiry_Flag", Label_Expiry_Flag)
        cmd.Parameters.AddWithValue("@Expiry_Date", If(IsDate(Label_Expiry_Date), CObj(Label_Expiry_Date), DBNull.Value))
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
    End Sub

    Private Sub Clear_Barcode_Queue()
        Try
            sql = " delete Z_Barcode"
            cmd = New SqlCommand(sql, con)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        Catch
            con.Close()
        End Try
    End Sub

    Private Sub Show_Print_Monitor()
        If CB_Secondary_Tag.Checked Then
            PrintJobStatusMonitor.Receiver = "Tag2"
        Else
            PrintJobStatusMonitor.Receiver = "Tag1"
        End If
        PrintJobStatusMonitor.Show()
    End Sub

    ''' <summary>
    ''' Prints QTY TO PRINT labels of the selected item.
    ''' </summary>
    Private Sub B_Print_Barcode_Click(sender As Object, e As EventArgs) Handles B_Print_Barcode.Click
        If Stock_ID = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Item Selection is Mandatory")
            Exit Sub
        End If
        If T_Qty_Print.Text = "" OrElse Val(T_Qty_Print.Text) <= 0 Then
            Cls_Other_Functions.LocalizedMsgBox("Qty Is Mandatory")
            Exit Sub
        End If
        Clear_Barcode_Queue()
        For c As Integer = 1 To CInt(Val(T_Qty_Print.Text))
            Queue_Label(Barcode, T_Description.Text, T_Selling_Price_USD.Text, T_Selling_Price_LBP.Text, T_Weight.Text, CB_Choice.Text,
                        T_Choice2.Text, CB_General1.Text, CB_General2.Text, CB_General3.Text, CB_General4.Text, CB_UOM.Text,
                        T_Qty_Pack.Text, If(CB_Expiry.Checked, "1", "0"), DTP_Expiry_Date.Value.ToString("yyyy-MM-dd"))
        Next
        Show_Print_Monitor()
    End Sub

    ''' <summary>
    ''' Print All Barcodes in the Grid: one label per unit in stock for every row the search shows.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If DG.RowCount <= 1 Then
            Exit Sub
        End If
        Clear_Barcode_Queue()
        For i As Integer = 0 To DG.RowCount - 2
            Dim Units As Integer = CInt(Math.Ceiling(Val(DG.Item(11, i).Value.ToString)))
            For c As Integer = 1 To Units
                Queue_Label(DG.Item(3, i).Value.ToString, DG.Item(4, i).Value.ToString, DG.Item(15, i).Value.ToString,
                            DG.Item(16, i).Value.ToString, DG.Item(21, i).Value.ToString, DG.Item(10, i).Value.ToString,
                            DG.Item(22, i).Value.ToString, DG.Item(6, i).Value.ToString, DG.Item(7, i).Value.ToString,
                            DG.Item(8, i).Value.ToString, DG.Item(9, i).Value.ToString, DG.Item(26, i).Value.ToString,
                            DG.Item(30, i).Value.ToString, DG.Item(31, i).Value.ToString.Trim, DG.Item(32, i).Value)
            Next
        Next
        Show_Print_Monitor()
    End Sub

    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub BP_Add_Multiple_Barcode_Click(sender As Object, e As EventArgs) Handles BP_Add_Multiple_Barcode.Click
        If Stock_ID = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Item Selection is Mandatory")
            Exit Sub
        End If
        If T_Multiple_Barcode.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Barcode is mandatory")
            Exit Sub
        End If
        sql = " Insert into Stock_Multiple_Barcodes (Entry_Date,Multiple_Barcode,Barcode,Delete_Flag,Modified_By) Values (@Entry_Date,@Multiple_Barcode,@Barcode,'0',@Modified_By) "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
        cmd.Parameters.AddWithValue("@Multiple_Barcode", T_Multiple_Barcode.Text)
        cmd.Parameters.AddWithValue("@Barcode", Barcode)
        cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        Load_Multiple_Barcodes_Grid()
        T_Multiple_Barcode.Clear()
        T_Multiple_Barcode.Focus()
    End Sub

    Private Sub BP_Capture_Image_Click(sender As Object, e As EventArgs) Handles BP_Capture_Image.Click
        Frm_Capture_Image.Receiver = "Stock Update"
        Frm_Capture_Image.Show()
    End Sub

    Private Sub BP_Upload_Image_Click(sender As Object, e As EventArgs) Handles BP_Upload_Image.Click
        OpenFileDialog1.Filter = "Image (*.*) |*.*"
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Try
            Directory = OpenFileDialog1.FileName
            File_Name = OpenFileDialog1.SafeFileName
            PB_Gallery1.BackgroundImage = System.Drawing.Image.FromFile(Directory)
            PB_Gallery1.BackgroundImageLayout = ImageLayout.Stretch
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The supplier picked in the detail panel becomes the item's supplier.
    ''' </summary>
    Private Sub CB_Supplier_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles CB_Supplier.SelectedIndexChanged
        Try
            sql = " select ID FROM Suppliers where Name =@Name and delete_Flag='0'"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Name", CB_Supplier.Text)
            con.Open()
            Dim id As Object = cmd.ExecuteScalar()
            con.Close()
            If id IsNot Nothing Then
                S_ID = id.ToString
                T_S_ID.Text = S_ID
            End If
        Catch
            con.Close()
        End Try
    End Sub

    ' The combo boxes and text fields never take an apostrophe.
    Private Sub No_Apostrophe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Brand.KeyPress, CB_Brand_S.KeyPress,
        CB_Category.KeyPress, CB_Category_S.KeyPress, CB_Choice.KeyPress, CB_General1.KeyPress, CB_General2.KeyPress,
        CB_General3.KeyPress, CB_General4.KeyPress, CB_Supplier.KeyPress, T_Description.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    ' Enter in a search box runs the search.
    Private Sub Search_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Barcode.KeyPress, T_Description_S.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        ElseIf Asc(e.KeyChar) = 13 Then
            B_Search_Click(Nothing, Nothing)
        End If
    End Sub

    ' Prices, quantities and weight take digits, backspace and one decimal point.
    Private Sub Number_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Cost_Price_EUR.KeyPress, T_Cost_Price_LBP.KeyPress,
        T_Cost_Price_Usd.KeyPress, T_QTY.KeyPress, T_Qty_Print.KeyPress, T_Selling_Price_EUR.KeyPress, T_Selling_Price_LBP.KeyPress,
        T_Selling_Price_USD.KeyPress, T_Weight.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
            If e.KeyChar = "." And CType(sender, TextBox).Text.IndexOf(".") > -1 Then
                e.Handled = True
            End If
        Else
            e.Handled = True
        End If
    End Sub
End Class
