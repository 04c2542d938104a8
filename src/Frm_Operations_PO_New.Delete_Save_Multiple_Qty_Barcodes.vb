' Handles the purchase-order screen's write actions: deleting a received line and reversing its
' stock, saving the order header and posting its cost to the supplier's balance, and keeping the
' side lists of colour/size quantities and extra barcodes. Each handler builds its statement in
' the shared sql, cmd and adp variables against the one shared con, so only one command is in
' flight at a time. The delete and save handlers run all their writes in one SqlTransaction and
' use Transaction_Failed to decide afterwards whether to report success. Single-row lookups are
' bound to the hidden DG_Temp grid and read back by column index. The colour/size list is keyed by
' the Entry_Date_Multiple_Qty timestamp, so it must be set by checking CB_Multiple_Qty before rows
' are added or loaded.
Imports System.ComponentModel
Imports System.Configuration
Imports System.Data.SqlClient
Imports DevExpress.Utils.Taskbar.Constants
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Templates

Partial Public Class Frm_Operations_PO_New
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Deletes the selected purchase-order line and undoes its effect on stock in one transaction:
    ''' the line is soft-deleted, the matching stock row is reduced or soft-deleted, expiry data is
    ''' adjusted when flagged, and a negative Stock_Trace row is written. The row acted on is the
    ''' grid's first selected row, not the clicked cell's row.
    ''' </summary>
    Private Sub DG_CellContentClick_1(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellContentClick


        Dim Message, Buttons, Title
        Dim Response
        Message = "Are you sure you want to Delete the Selected Entry ?"
        Buttons = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2
        Title = "Confirm Delete !"

        ' Only a Yes answer proceeds; any other response leaves the data untouched and skips the
        ' reload.
        Response = Cls_Other_Functions.LocalizedMsgBox(Message, Buttons, Title)
        If Response = vbYes Then
            Try
                ' Any open connection is closed first so the transaction always starts on a freshly
                ' opened connection. Every command below is enlisted in that transaction.
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()
                transaction = con.BeginTransaction()
                ' Reset before any statement runs; the Catch sets it to "1", and the check after
                ' Finally uses it to choose between the success message and silence.
                Transaction_Failed = "0"

                sql = "Update Purchase_Order_Details set delete_flag='1', delete_date=@Delete_Date, 
            last_modified_by =@Last_Modified_By " &
                        "where ID =@ID "
                cmd = New SqlCommand(sql, con)
                ' If with two operands returns the first when it is not Nothing, so a missing
                ' Entry_Date is written as an empty string.
                cmd.Parameters.AddWithValue("@Delete_Date", If(Entry_Date, ""))
                cmd.Parameters.AddWithValue("@Last_Modified_By", Frm_Login.T_USER.Text.ToUpper)
                ' Grid column 2 holds the detail row's ID; columns 3, 4 and 8 are read below as
                ' warehouse, barcode and quantity.
                cmd.Parameters.AddWithValue("@ID", DG.Item(2, DG.SelectedRows().Item(0).Index).Value.ToString)
                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()

                ' Finds the live stock row for this barcode in this warehouse, plus the PO that
                ' created it, so the next step can decide whether to reduce or retire that row.
                sql = "Select id,PO_ID from Stock where Delete_Flag='0'
                and Barcode=@Barcode
                and warehouse =@Warehouse
                "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Barcode", DG.Item(4, DG.SelectedRows().Item(0).Index).Value.ToString)
                cmd.Parameters.AddWithValue("@Warehouse", DG.Item(3, DG.SelectedRows().Item(0).Index).Value.ToString)
                adp = New SqlDataAdapter(cmd)
                Dim dt As New DataTable
                cmd.Transaction = transaction
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
                DG_Temp.DataSource = dt
                ' Only the first match is used. With no match, Item(0, 0) throws, the Catch rolls
                ' back, and the line's soft delete above is undone as well.
                Stock_ID = DG_Temp.Item(0, 0).Value.ToString

                ' A stock row created by a different PO only loses this line's quantity (for
                ' example Qty 10 with a line of 3 leaves 7). A row created by this PO is
                ' soft-deleted instead.
                If DG_Temp.Item(1, 0).Value.ToString.Trim <> T_PO_ID.Text Then
                    sql = "Update Stock set Qty = Qty  - @QTY, 
                last_modified_by =@Last_Modified_By " &
                            "where ID =@ID  "

                Else


                    sql = "Update Stock set delete_flag='1', delete_date=@Delete_Date, 
                    last_modified_by =@Last_Modified_By " &
                                "where ID =@ID  "

                End If


                ' Both statements share this one parameter set; the Qty form leaves @Delete_Date
                ' unused and the delete form leaves @QTY unused.
                cmd = New SqlCommand(sql, con)
                ' CDec throws on a non-numeric quantity cell, which sends the whole delete to the
                ' rollback path.
                cmd.Parameters.AddWithValue("@QTY", CDec(DG.Item(8, DG.SelectedRows().Item(0).Index).Value.ToString))
                cmd.Parameters.AddWithValue("@Delete_Date", If(Entry_Date, ""))
                cmd.Parameters.AddWithValue("@Last_Modified_By", Frm_Login.T_USER.Text.ToUpper)
                cmd.Parameters.AddWithValue("@ID", Stock_ID)
                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()


                ' Column 25 is the line's expiry flag. When it is "1", the expiry refresh is
                ' called with barcode, quantity, column 26 and warehouse and the "Deduct" mode. It
                ' is given no connection or transaction from here.
                Expiry_Flag = DG.Item(25, DG.SelectedRows().Item(0).Index).Value.ToString.Trim

                If Expiry_Flag = "1" Then
                    Cls_Stock_Expiry_Update.FnStockExpiryRefresh_Delete_PO _
                                   (DG.Item(4, DG.SelectedRows().Item(0).Index).Value.ToString,
                                         DG.Item(8, DG.SelectedRows().Item(0).Index).Value.ToString,
                                    DG.Item(26, DG.SelectedRows().Item(0).Index).Value.ToString,
                                               DG.Item(3, DG.SelectedRows().Item(0).Index).Value.ToString,
                                    "Deduct", "Purchase Order Delete")
                End If

                sql = "Insert into Stock_Trace(Warehouse,Barcode,QTY,Entry_Date,Last_Modified,Last_Modified_by,Delete_Flag,Source) VALUES  (@Warehouse,@Barcode,
                 @QTY,
                 @Entry_Date,@Last_Modified,
                 @Last_Modified_By ,
                 '0','DELETE FROM PO')"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Warehouse", DG.Item(3, DG.SelectedRows().Item(0).Index).Value.ToString)
                cmd.Parameters.AddWithValue("@Barcode", DG.Item(4, DG.SelectedRows().Item(0).Index).Value.ToString)
                ' Prefixing "-" records the removal as a negative movement, so a line quantity of
                ' "5" is traced as "-5".
                cmd.Parameters.AddWithValue("@QTY", "-" & DG.Item(8, DG.SelectedRows().Item(0).Index).Value.ToString)
                cmd.Parameters.AddWithValue("@Entry_Date", If(Entry_Date, ""))
                cmd.Parameters.AddWithValue("@Last_Modified", If(Entry_Date, ""))
                cmd.Parameters.AddWithValue("@Last_Modified_By", Frm_Login.T_USER.Text.ToUpper)
                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()

                ' Commit comes only after every statement above has run, so the line, stock and
                ' trace changes land together or not at all.
                transaction.Commit()


            Catch ex As Exception
                ' Rolls back everything written since BeginTransaction, then marks the failure so
                ' the success message and grid reload are skipped.
                If transaction IsNot Nothing Then
                    transaction.Rollback()
                End If
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If


                Transaction_Failed = "1"
                Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")
            Finally
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
            End Try
            If Transaction_Failed = "0" Then
                Cls_Other_Functions.LocalizedMsgBox("Deleted Successfully")
                ' Reloads the main grid so the soft-deleted line disappears.
                Load_Grid()
            End If
        End If

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub B_Capture_Image_Click(sender As System.Object, e As System.EventArgs) Handles BP_Capture_Image.Click
        ' Receiver is set before Show so the value is already in place when the capture form
        ' opens.
        Frm_Capture_Image.Receiver = "PO"
        Frm_Capture_Image.Show()
    End Sub

    ''' <summary>
    ''' Saves the order header. For non-consignment orders with cost posting checked, it first
    ''' credits the supplier's running balance and adds a statement row, all inside one transaction.
    ''' On success it optionally prints labels and closes the form.
    ''' </summary>
    Private Sub B_Save1_Click(sender As System.Object, e As System.EventArgs) Handles B_Save1.Click


        ' Validation runs before any connection is opened, so a rejected save touches nothing.
        If CB_Warehouse.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Warehouse is mandatory")
            Exit Sub
        End If

        ' The override price is needed only when cost is posted to the supplier account, because
        ' it becomes the credited amount.
        If CB_Add_Cost_Account.Checked And T_Override_Price.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Override Price is mandatory")
            Exit Sub
        End If


        Try
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            transaction = con.BeginTransaction()
            Transaction_Failed = "0"


            Dim Consignment_Flag As String
            If CB_Consignment.Checked = False Then
                ' Forces an empty VAT override to "0" so the CDbl below and the @VAT_Amount header
                ' value both receive a number.
                If T_VAT_Price_Override.Text = "" Then
                    T_VAT_Price_Override.Text = "0"
                End If ' Update balance in suppliers statement
                If CB_Add_Cost_Account.Checked = True Then
                    ' Reads the supplier's current balance inside the transaction. A missing
                    ' supplier row makes DG_Temp.Item(0, 0) throw and rolls the save back.
                    sql = "Select Account_Balance from suppliers where ID=@S_ID"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@S_ID", If(S_ID, ""))
                    adp = New SqlDataAdapter(cmd)
                    Dim dt As New DataTable
                    cmd.Transaction = transaction
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(dt)
                    DG_Temp.DataSource = dt
                    Supplier_Balance_Before = DG_Temp.Item(0, 0).Value.ToString

                    Dim T_VAT As String

                    ' With Prices_TTC_Flag "1", the override price is taken as already including
                    ' VAT. Otherwise VAT is added: 100 plus 11 gives 111.
                    If Frm_Main.Prices_TTC_Flag.Trim = "1" Then
                        T_VAT = CDbl(T_Override_Price.Text)
                    Else
                        T_VAT = CDbl(T_Override_Price.Text) + CDbl(T_VAT_Price_Override.Text)

                    End If


                    If T_VAT = "" Then
                        T_VAT = "0"
                    End If
                    ' Both branches add T_VAT to the prior balance. A balance of 500 with a credit
                    ' of 111 becomes 611.
                    If Frm_Main.Prices_TTC_Flag.Trim = "1" Then
                        Supplier_Balance_After = CDbl(Supplier_Balance_Before) + CDbl(T_VAT)


                    Else
                        Supplier_Balance_After = CDbl(Supplier_Balance_Before) + CDbl(T_VAT)

                    End If

                    ' The new balance is written back before the statement row, so both record the
                    ' same before and after figures.
                    sql = " Update Suppliers Set Account_Balance = @Account_Balance where ID=@S_ID"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Account_Balance", If(Supplier_Balance_After, ""))
                    cmd.Parameters.AddWithValue("@S_ID", If(S_ID, ""))
                    cmd.Transaction = transaction
                    cmd.ExecuteNonQuery()

                    ' Each posting appears as a credit with a zero debit, reference 'PO' and
                    ' priority '2'. R_ID ties it to this order's PO_ID.
                    sql = " Insert Into Supplier_Statement (Warehouse, Entry_date,Debit,Credit,balance_before,Balance_After,
                    Reference,S_ID,R_ID,Priority) values (@Warehouse,@Entry_Date,'0',@Credit,@Balance_Before,
                            @Balance_After,'PO',@S_ID,@R_ID,'2')"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                    cmd.Parameters.AddWithValue("@Entry_Date", If(Entry_Date, ""))
                    cmd.Parameters.AddWithValue("@Credit", T_VAT)
                    cmd.Parameters.AddWithValue("@Balance_Before", If(Supplier_Balance_Before, ""))
                    cmd.Parameters.AddWithValue("@Balance_After", If(Supplier_Balance_After, ""))
                    cmd.Parameters.AddWithValue("@S_ID", If(S_ID, ""))
                    cmd.Parameters.AddWithValue("@R_ID", T_PO_ID.Text)
                    cmd.Transaction = transaction
                    cmd.ExecuteNonQuery()
                End If
                Consignment_Flag = "0"
            Else
                ' Consignment orders skip the supplier balance and statement entirely and are only
                ' flagged on the header.
                Consignment_Flag = "1"
            End If


            ' The header is updated for every order, consignment or not, with the currently
            ' entered exchange rate, invoice, supplier and totals.
            sql = "Update Purchase_Order set Exchange_Rate=@Exchange_Rate,Warehouse=@Warehouse, Consignment_Flag=@Consignment_Flag, 
            Supplier_Invoice=@Supplier_Invoice,S_ID=@S_ID, 
                Total_Cost_Price=@Total_Cost_Price,VAT_Amount=@VAT_Amount
            where PO_ID =@PO_ID"


            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Exchange_Rate", T_Buying_Exchange_Rate.Text)
            cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
            cmd.Parameters.AddWithValue("@Consignment_Flag", Consignment_Flag)
            cmd.Parameters.AddWithValue("@Supplier_Invoice", T_Supplier_Invoice_Number.Text)
            cmd.Parameters.AddWithValue("@S_ID", If(S_ID, ""))
            cmd.Parameters.AddWithValue("@Total_Cost_Price", T_Override_Price.Text)
            cmd.Parameters.AddWithValue("@VAT_Amount", T_VAT_Price_Override.Text)
            cmd.Parameters.AddWithValue("@PO_ID", T_PO_ID.Text)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()


            ' Save_Flag is set to "1" only after every statement has run, just before commit.
            Save_Flag = "1"
            transaction.Commit()


        Catch ex As Exception
            If transaction IsNot Nothing Then
                transaction.Rollback()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            Transaction_Failed = "1"
            Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")
        Finally
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
        End Try


        ' Everything below runs only after a successful commit.
        If Transaction_Failed = "0" Then
            ' The label prompt appears only when this app setting is exactly the string "True".
            If ConfigurationManager.AppSettings.Get("Stock PO Print Barcode PO Save") = "True" Then
                Dim Message, Buttons, Title
                Dim Response
                Message = "Do you want to print the Label barcodes ?"
                Buttons = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2
                Title = "Press Yes to Print !"
                Response = MsgBox(Message, Buttons, Title)
                If Response = vbYes Then
                    Print_Barcode_All()
                End If

            End If


            Cls_Other_Functions.LocalizedMsgBox("Purchase Order successfully saved")

            ' The form closes after a successful save; on failure it stays open with the entered
            ' values.
            Me.Close()

        End If
    End Sub


    Private Sub T_QTY_TextChanged(sender As System.Object, e As System.EventArgs) Handles T_QTY.TextChanged

    End Sub

    ''' <summary>
    ''' Loads the colour/size quantity rows tied to the current Entry_Date_Multiple_Qty timestamp
    ''' and binds them to DG_Multiple_QTY. Any failure just closes the connection and leaves the
    ''' previous grid contents.
    ''' </summary>
    Sub Load_Multiple_Qty_Grid()
        Try
            sql = " Select ID, General1 as [Color] ,General2 as [Size] ,Qty
            from Stock_Multiple_Qty 
            where entry_Date =@Entry_Date and delete_Flag='0' "
            cmd = New SqlCommand(sql, con)
            ' Rows match only on the exact timestamp the add handler stored, so only rows added
            ' under the current timestamp are listed.
            cmd.Parameters.AddWithValue("@Entry_Date", If(Entry_Date_Multiple_Qty, ""))
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG_Multiple_QTY.DataSource = dt
            ' Column 1 is the index the delete handler reads as the row ID, and here it is hidden
            ' from view.
            DG_Multiple_QTY.Columns(1).Visible = False
        Catch ex As Exception
            Try
                con.Close()
            Catch
            End Try

        End Try
    End Sub

    Private Sub CB_Multiple_Qty_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CB_Multiple_Qty.CheckedChanged

        If CB_Multiple_Qty.Checked = True Then
            ' A fresh timestamp is taken on every check, so rows added under an earlier check no
            ' longer appear in the grid.
            Entry_Date_Multiple_Qty = Now
            P_Multiple_Qty.Visible = True
            Load_Multiple_Qty_Grid()
            TP_Multiple_Qty.Visible = True
        Else
            P_Multiple_Qty.Visible = False
            TP_Multiple_Qty.Visible = False

        End If
    End Sub

    Private Sub T_Qty1_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Copies an existing stock item's details into the entry fields by barcode, taking the first
    ''' live stock row found.
    ''' </summary>
    Private Sub B_Copy_Click(sender As System.Object, e As System.EventArgs) Handles B_Copy.Click
        If T_Barcode.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Barcode is manadatory")
            Exit Sub
        End If


        ' Original_Barcode keeps the barcode as typed before the form is filled from the lookup.
        Original_Barcode = T_Barcode.Text

        sql = " select Description,Category, General1,General2,Cost_Price_Usd, Cost_Price_LBP, Cost_Price_EUR,Selling_Price_USd, Selling_Price_LBP,Selling_Price_EUR,QTY,choice, Brand,General3,General4,ID,Weight,Choice2,UOM,Warehouse,QTY_PACK,Expiry_Flag,Expiry_Date
            FROM Stock  where Barcode=@Barcode and delete_Flag='0'"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        ' Open sits outside the Try, so only a failure of the query itself is followed by the
        ' Close in Finally.
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        DG_Temp.DataSource = dt

        ' With no matching row, the first Item(0, 0) read throws and the empty Catch leaves every
        ' field unchanged. A failure partway through leaves the earlier fields already filled.
        Try
            T_Description.Text = DG_Temp.Item(0, 0).Value.ToString
            CB_Category.Text = DG_Temp.Item(1, 0).Value.ToString
            CB_General1.Text = DG_Temp.Item(2, 0).Value.ToString
            CB_General2.Text = DG_Temp.Item(3, 0).Value.ToString
            T_Cost_Price_Usd.Text = DG_Temp.Item(4, 0).Value.ToString
            Cost_USD = DG_Temp.Item(4, 0).Value.ToString
            T_Cost_Price_LBP.Text = DG_Temp.Item(5, 0).Value.ToString
            Cost_LBP = DG_Temp.Item(5, 0).Value.ToString
            T_Cost_Price_EUR.Text = DG_Temp.Item(6, 0).Value.ToString
            Cost_EUR = DG_Temp.Item(6, 0).Value.ToString
            T_Selling_Price_USD.Text = DG_Temp.Item(7, 0).Value.ToString
            T_Selling_Price_LBP.Text = DG_Temp.Item(8, 0).Value.ToString
            T_Selling_Price_EUR.Text = DG_Temp.Item(9, 0).Value.ToString
            Qty = DG_Temp.Item(10, 0).Value.ToString
            CB_Choice.Text = DG_Temp.Item(11, 0).Value.ToString
            CB_Brand.Text = DG_Temp.Item(12, 0).Value.ToString
            CB_General3.Text = DG_Temp.Item(13, 0).Value.ToString
            CB_General4.Text = DG_Temp.Item(14, 0).Value.ToString
            Stock_ID = DG_Temp.Item(15, 0).Value.ToString
            T_Weight.Text = DG_Temp.Item(16, 0).Value.ToString
            T_Choice2.Text = DG_Temp.Item(17, 0).Value.ToString
            CB_UOM.Text = DG_Temp.Item(18, 0).Value.ToString
            ' Item_Exist_Flag is set to "2" only if every read above succeeded.
            Item_Exist_Flag = "2"
            CB_Warehouse.Text = DG_Temp.Item(19, 0).Value.ToString()
            T_Qty_Pack.Text = DG_Temp.Item(20, 0).Value.ToString()

            ' Expiry values are read from the DataTable by column name rather than by grid index.
            If dt.Rows(0)("Expiry_Flag").ToString().Trim = "1" Then
                Expiry_Flag = "1"
                ' The picker takes the stored Expiry_Date only when the copied item is
                ' expiry-tracked.
                DTP_Expiry_Date.Value = dt.Rows(0)("Expiry_Date")
            Else
                Expiry_Flag = "0"
            End If

        Catch

        End Try

    End Sub

    Private Sub Button1_Click_1(sender As System.Object, e As System.EventArgs) Handles BP_Button1.Click
        load_drop_down_lists()
    End Sub

    Private Sub T_Cost_Price_Usd_TextChanged(sender As System.Object, e As System.EventArgs) Handles T_Cost_Price_Usd.TextChanged

    End Sub

    Private Sub B_Upload_Image_Click(sender As System.Object, e As System.EventArgs) Handles BP_Upload_Image.Click
        OpenFileDialog1.Filter = "Image (*.*) |*.*"
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub


        Try
            ' A file that is not a readable image makes FromFile throw before Directory and
            ' File_Name are set, and the picture stays as it was.
            PB_Gallery1.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
            Directory = OpenFileDialog1.FileName
            File_Name = OpenFileDialog1.SafeFileName
            PB_Gallery1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Catch
        End Try
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub T_Supplier_Invoice_Number_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles T_Supplier_Invoice_Number.KeyPress
        ' Character code 39 is the single quote, so that key is swallowed and never reaches the
        ' invoice number text.
        If (Asc(e.KeyChar) = 39) Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub B_Load_Supplier_Click(sender As System.Object, e As System.EventArgs) Handles BP_Load_Supplier.Click


        Frm_LookUp.T_Receiver.Text = "PO"
        Frm_LookUp.Show()


    End Sub

    Private Sub CB_UOM_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CB_UOM.SelectedIndexChanged
        ' The match is case-sensitive. For any other unit the pack quantity is hidden and copied
        ' from T_QTY.
        If CB_UOM.Text = "box" Or CB_UOM.Text = "pack" Then
            T_Qty_Pack.Visible = True
        Else
            T_Qty_Pack.Visible = False
            T_Qty_Pack.Text = T_QTY.Text
        End If
    End Sub

    Private Sub CB_Choice_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CB_Choice.SelectedIndexChanged


        ' CBool reads the app setting as a Boolean, so the pricing rule runs only when the setting
        ' holds a true value.
        If CBool(ConfigurationManager.AppSettings.Get("Choice Coding Cost")) Then


            Try
                ' Cost is the choice value halved and multiplied by 100, and selling price is
                ' three times cost: a choice of 3 gives cost 150 and selling 450.
                T_Cost_Price_Usd.Text = CDbl(CB_Choice.Text) / 2 * 100
                T_Selling_Price_USD.Text = CDbl(T_Cost_Price_Usd.Text) * 3

            Catch
                ' A non-numeric choice makes CDbl throw, and both prices fall back to "0".
                T_Cost_Price_Usd.Text = "0"
                T_Selling_Price_USD.Text = "0"
            End Try

        End If

    End Sub

    Private Sub CB_Category_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CB_Category.SelectedIndexChanged
        Try

            ' Looks up the selected category's ID and VAT rate from live category rows only.
            sql = "Select id,VAT from Setup_Category
            Where Item_Category  =@Item_Category and delete_Flag='0'
                "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Item_Category", CB_Category.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            CT_ID = dt.Rows(0).ItemArray(0).ToString
            VAT_Percentage = dt.Rows(0).ItemArray(1).ToString

        Catch
            ' With no matching category, indexing Rows(0) throws and the Catch clears the ID and
            ' sets a zero VAT rate.
            CT_ID = ""
            VAT_Percentage = "0"
        End Try
    End Sub

    ''' <summary>
    ''' Soft-deletes the selected colour/size row after confirmation and reloads the list. Any
    ''' content click in the grid raises the prompt, and the row deleted is the first selected row.
    ''' </summary>
    Private Sub DG_Multiple_QTY_CellContentClick_1(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG_Multiple_QTY.CellContentClick


        Dim Message, Buttons, Title
        Dim Response
        Message = "Are you sure you want to Delete the Selected Entry ?"
        Buttons = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2
        Title = "Confirm Delete !"

        Response = Cls_Other_Functions.LocalizedMsgBox(Message, Buttons, Title)

        If Response = vbYes Then

            sql = "Update Stock_Multiple_Qty set Delete_Flag='1',Delete_Date=@Delete_Date, Delete_User=@Delete_User where id = @ID "
            cmd = New SqlCommand(sql, con)
            ' The delete date is the current time converted to a string, not the stored
            ' Entry_Date.
            cmd.Parameters.AddWithValue("@Delete_Date", CStr(Now))
            cmd.Parameters.AddWithValue("@Delete_User", Frm_Login.T_USER.Text.ToUpper)
            ' Column 1 holds the row ID bound by Load_Multiple_Qty_Grid, so it is read here even
            ' though it is hidden.
            cmd.Parameters.AddWithValue("@ID", DG_Multiple_QTY.Item(1, DG_Multiple_QTY.SelectedRows().Item(0).Index).Value.ToString)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            Load_Multiple_Qty_Grid()
        End If
    End Sub

    ''' <summary>
    ''' Adds a colour/size quantity row under the current session timestamp so
    ''' Load_Multiple_Qty_Grid picks it up.
    ''' </summary>
    Private Sub B_Add1_Click_1(sender As System.Object, e As System.EventArgs) Handles B_Add1.Click


        ' Size (General2) and quantity are required; colour (General1) may be left empty.
        If CB_General2_1.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox(Frm_Main.General2 & " is mandatory")
            Exit Sub
        End If
        If T_Qty1.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Qty is mandatory")
            Exit Sub
        End If

        sql = " Insert into Stock_Multiple_Qty (Entry_Date,  General1,General2,Qty,Delete_Flag,Modified_By)  Values (@Entry_Date,@General1,@General2,@Qty,'0',@Modified_By ) "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Entry_Date", If(Entry_Date_Multiple_Qty, ""))
        cmd.Parameters.AddWithValue("@General1", CB_General1_1.Text)
        cmd.Parameters.AddWithValue("@General2", CB_General2_1.Text)
        ' Qty is passed as the raw text, so its conversion is left to the database column type.
        cmd.Parameters.AddWithValue("@Qty", T_Qty1.Text)
        cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
        con.Open()
        Try
            cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
        Load_Multiple_Qty_Grid()


    End Sub

    ''' <summary>
    ''' Only shows or hides the extra-barcodes tab; no data is loaded or cleared here.
    ''' </summary>
    Private Sub CB_Multiple_Barcodes_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CB_Multiple_Barcodes.CheckedChanged
        If CB_Multiple_Barcodes.Checked = True Then
            TP_Multiple_Barcodes.Visible = True
        Else
            TP_Multiple_Barcodes.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Links an extra scanned barcode to the item's main barcode, refreshes the list, and clears
    ''' and refocuses the input so the next code can be scanned at once.
    ''' </summary>
    Private Sub B_Add_Multiple_Barcode_Click(sender As System.Object, e As System.EventArgs) Handles B_Add_Multiple_Barcode.Click
        If T_Multiple_Barcode.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Barcode is mandatory")
            Exit Sub
        End If
        sql = " Insert into Stock_Multiple_Barcodes (Entry_Date,Multiple_Barcode,Barcode,Delete_Flag,Modified_By)  Values (@Entry_Date,@Multiple_Barcode,@Barcode,'0',@Modified_By ) "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
        cmd.Parameters.AddWithValue("@Multiple_Barcode", T_Multiple_Barcode.Text)
        ' Each alias is stored against T_Barcode as it stands now, so the main barcode must be
        ' entered before aliases are added.
        cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
        cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        Load_Multiple_Barcodes_Grid()
        T_Multiple_Barcode.Clear()
        T_Multiple_Barcode.Focus()

    End Sub

    Private Sub DTP_Entry_Date_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DTP_Entry_Date.ValueChanged

    End Sub

    Private Sub T_Description_TextChanged(sender As System.Object, e As System.EventArgs) Handles T_Description.TextChanged

    End Sub


    ''' <summary>
    ''' Lists the live extra barcodes for the item currently in T_Barcode. On failure it only closes
    ''' the connection and leaves the grid as it was.
    ''' </summary>
    Sub Load_Multiple_Barcodes_Grid()
        Try
            sql = " Select ID,Barcode,Multiple_Barcode from 
            Stock_Multiple_Barcodes Where Barcode=@Barcode and Delete_Flag='0'  "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
            adp = New SqlDataAdapter(cmd)
            ' Clearing the shared dataset first stops a reload from appending a second copy of the
            ' rows.
            dsMultiple_Barcodes.Clear()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dsMultiple_Barcodes)
            con.Close()
            DG_Multiple_Barcodes.DataSource = dsMultiple_Barcodes
            ' Columns are hidden by name, so this holds whatever order the grid creates them in.
            DG_Multiple_Barcodes.Columns("ID").Visible = False
            DG_Multiple_Barcodes.Columns("Barcode").Visible = False


        Catch ex As Exception
            Try
                con.Close()
            Catch ex1 As Exception

            End Try

        End Try
    End Sub
    ''' <summary>
    ''' Soft-deletes the selected extra barcode after confirmation and reloads the list filtered by
    ''' the current T_Barcode.
    ''' </summary>
    Private Sub DG_Multiple_Barcodes_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG_Multiple_Barcodes.CellContentClick


        Dim Message, Buttons, Title
        Dim Response
        Message = "Are you sure you want to Delete the Selected Entry ?"
        Buttons = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2
        Title = "Confirm Delete !"

        Response = Cls_Other_Functions.LocalizedMsgBox(Message, Buttons, Title)

        If Response = vbYes Then

            sql = "Update Stock_Multiple_Barcodes set Delete_Flag='1',Delete_Date=@Delete_Date,
            Delete_User=@Delete_User
            where id = @ID "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Delete_Date", CStr(Now))
            cmd.Parameters.AddWithValue("@Delete_User", Frm_Login.T_USER.Text.ToUpper)
            ' The ID is read by column name from the first selected row, not from the clicked
            ' cell's row.
            cmd.Parameters.AddWithValue("@ID", DG_Multiple_Barcodes.Item("ID", DG_Multiple_Barcodes.SelectedRows().Item(0).Index).Value.ToString)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            Load_Multiple_Barcodes_Grid()
        End If

    End Sub

    Private Sub CB_Expiry_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CB_Expiry.CheckedChanged
        If Not CB_Expiry.Checked Then
            ' Turning expiry off resets the picker to the fixed date #12/31/2999#. Turning it on
            ' again keeps that value until the user picks another date.
            DTP_Expiry_Date.Value = #12/31/2999#
        End If

    End Sub

    Private Sub T_Cost_Price_LBP_TextChanged(sender As System.Object, e As System.EventArgs) Handles T_Cost_Price_LBP.TextChanged

    End Sub

    Private Sub T_Multiple_Barcode_TextChanged(sender As System.Object, e As System.EventArgs) Handles T_Multiple_Barcode.TextChanged

    End Sub

    Private Sub T_Barcode_TextChanged(sender As System.Object, e As System.EventArgs) Handles T_Barcode.TextChanged

    End Sub

End Class
