' Manages the purchase-order form's item images, barcode-label staging, order grid and totals, and
' price and keystroke helpers. Load_Grid reads the order's non-deleted lines from
' Purchase_Order_Details into DG, hides columns according to configuration, and fills the total
' boxes with sums of price, VAT, discount and quantity. Print_Barcode_All then reads DG by fixed
' column indexes and writes one Z_Barcode row per unit of quantity before opening
' PrintJobStatusMonitor, so it relies on the column layout Load_Grid builds. Create_Image and
' Create_Image_Purchase_Order copy the image named by Directory and File_Name into a folder for
' each item or order through Cls_Image_Compress_Save. The methods share the fields con, sql, cmd
' and adp, and open and close con around each command.
Imports System.Data.SqlClient
Imports System.Configuration

Partial Public Class Frm_Operations_PO_New
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the selected image into a subfolder named after the order ID in T_PO_ID, creating
    ''' that folder when needed.
    ''' </summary>
    Sub Create_Image_Purchase_Order()

        ' The field itself is extended, so a later call starts from the already extended path
        ' rather than the base folder.
        Me.PO_Directory = Me.PO_Directory & Me.T_PO_ID.Text & "\"

        If Not IO.Directory.Exists(Me.PO_Directory) Then
            IO.Directory.CreateDirectory(Me.PO_Directory)
        End If

        'Image Names

        If Me.Directory <> Me.PO_Directory & Me.File_Name Then
            ' The copy is skipped when the source path already equals the target file, which
            ' happens when the image was already saved there.
            Call Cls_Image_Compress_Save.Image_Compress_Save(Me.Directory, Me.PO_Directory, Me.File_Name)
        End If

    End Sub


    ''' <summary>
    ''' Copies the selected image into a subfolder named after Inventory_ID, in the same way as
    ''' Create_Image_Purchase_Order.
    ''' </summary>
    Sub Create_Image()

        ' Like PO_Directory above, the field is extended in place on every call.
        Me.Image_Directory = Me.Image_Directory & Me.Inventory_ID & "\"

        If Not IO.Directory.Exists(Me.Image_Directory) Then
            IO.Directory.CreateDirectory(Me.Image_Directory)
        End If

        'Image Names

        If Me.Directory <> Me.Image_Directory & Me.File_Name Then

            Call Cls_Image_Compress_Save.Image_Compress_Save(Me.Directory, Me.Image_Directory, Me.File_Name)
        End If

    End Sub
    ''' <summary>
    ''' Opens the print monitor for labels already staged in Z_Barcode, choosing the Tag2 receiver
    ''' when the secondary tag box is ticked and Tag1 otherwise.
    ''' </summary>
    Sub Print_Barcode()
        If CB_Secondary_Tag.Checked = "True" Then
            PrintJobStatusMonitor.Receiver = "Tag2"
        Else
            PrintJobStatusMonitor.Receiver = "Tag1"
        End If
        PrintJobStatusMonitor.Show()
    End Sub

    ''' <summary>
    ''' Stages one label row per unit of quantity for each grid line, then opens the print monitor
    ''' in the same way as Print_Barcode.
    ''' </summary>
    Sub Print_Barcode_All()
        Try
            ' Empties Z_Barcode so that only this run's labels are staged; an error here is
            ' ignored and staging continues.
            sql = " delete Z_Barcode"
            cmd = New SqlCommand(sql, con)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        Catch

        End Try
        Dim c, d As Integer
        d = 0
        ' Starts at row 0 and stops once d reaches RowCount - 1, so the grid's last row is never
        ' read. Indexes follow Load_Grid's select list with ID at index 2: 4 barcode, 5
        ' description, 8 quantity, 9 UOM.
        Do
            Me.T_Barcode.Text = Me.DG.Item(4, d).Value.ToString
            Description = Me.DG.Item(5, d).Value.ToString
            Me.CB_General1.Text = Me.DG.Item(6, d).Value.ToString
            Me.CB_General2.Text = Me.DG.Item(7, d).Value.ToString
            Me.T_QTY.Text = Me.DG.Item(8, d).Value.ToString
            Me.CB_General3.Text = Me.DG.Item(18, d).Value.ToString
            Me.CB_General4.Text = Me.DG.Item(19, d).Value.ToString
            Me.CB_Choice.Text = Me.DG.Item(20, d).Value.ToString
            Me.T_Choice2.Text = Me.DG.Item(21, d).Value.ToString
            Dim UOM As String
            ' Indexes 24 to 26 are Qty_Pack, Expiry_Flag and Expiry_Date, the last three selected
            ' columns.
            Dim Qty_Pack As String = Me.DG.Item(24, d).Value.ToString
            Dim Expiry_Flag As String = Me.DG.Item(25, d).Value.ToString
            Dim Expiry_Date As String = Me.DG.Item(26, d).Value.ToString
            UOM = Me.DG.Item(9, d).Value.ToString
            c = 0
            ' Inserts one identical row per unit. The body runs before the test, so a quantity of
            ' 0 still stages one label.
            Do
                If ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
                    ' Index 13 is the main-currency and 12 the secondary-currency selling price.
                    ' Selling 5 and 15000 at a rate of 15000 give Price 5 + 15000 / 15000 = 6 and
                    ' Equivalent_Price 15000 + 5 * 15000 = 90000.
                    Price = CDbl(Me.DG.Item(13, d).Value.ToString) + CDbl(Me.DG.Item(12, d).Value.ToString) / Frm_Main.LBP_RATE_SELL
                    Equivalent_Price = CDbl(Me.DG.Item(12, d).Value.ToString) + CDbl(Me.DG.Item(13, d).Value.ToString) * Frm_Main.LBP_RATE_SELL

                ElseIf ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
                    ' The rate's role is reversed here: the secondary amount is multiplied into
                    ' Price and the main amount divided into Equivalent_Price. Any other setting
                    ' leaves both values as they were for the previous row.
                    Price = CDbl(Me.DG.Item(13, d).Value.ToString) + CDbl(Me.DG.Item(12, d).Value.ToString) * Frm_Main.LBP_RATE_SELL
                    Equivalent_Price = CDbl(Me.DG.Item(12, d).Value.ToString) + CDbl(Me.DG.Item(13, d).Value.ToString) / Frm_Main.LBP_RATE_SELL
                End If
                ' "Standard" gives thousands separators and two decimals, and ".00" is then
                ' removed, so 90000 prints as "90,000" and 6 as "6", while 6.5 stays "6.50".
                Price = Format(Price, "Standard")
                Price = Replace(Price, ".00", "")
                Equivalent_Price = Format(Equivalent_Price, "Standard")
                Equivalent_Price = Replace(Equivalent_Price, ".00", "")
                ' An empty weight becomes "0" so that the CDbl checks below do not throw.
                If Me.T_Weight.Text = "" Then
                    Me.T_Weight.Text = "0"
                End If
                ' With No Price ticked, both prices are blank on the label, but the row is still
                ' inserted.
                If Me.CB_No_Price.Checked = "True" Then
                    Price = ""
                    Equivalent_Price = ""
                End If
                ' A zero weight stores the equivalent price in Selling_Labor; a non-zero weight
                ' stores the weight with a "g" suffix in Weight instead, so that label carries no
                ' equivalent price.
                If CDbl(Me.T_Weight.Text) = 0 Then

                    sql = "insert into Z_Barcode ( Barcode,Description,Price,Selling_Labor,Other1,Other2,General1,General2,General3,General4,
                                    UOM,Qty_Pack,Expiry_Flag,Expiry_Date) values (@Barcode,@Description,@Price,@Selling_Labor,@Other1,@Other2,@General1,@General2,
                                     @General3,@General4
                                     ,@UOM,@Qty_Pack,@Expiry_Flag,@Expiry_Date
                                     )"
                Else

                    sql = "insert into Z_Barcode ( Barcode,Description,Price,Weight,Other1,Other2,General1,General2,General3,General4, 
                                        UOM,Qty_Pack,Expiry_Flag,Expiry_Date) values (@Barcode,@Description,@Price,@Weight,
                                     @Other1,@Other2,@General1,@General2,
                                     @General3,@General4                                     
                                     ,@UOM,@Qty_Pack,@Expiry_Flag,@Expiry_Date
                                     )"

                End If
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Barcode", Me.T_Barcode.Text)
                cmd.Parameters.AddWithValue("@Description", Description)
                cmd.Parameters.AddWithValue("@Price", Price)
                If CDbl(Me.T_Weight.Text) = 0 Then
                    cmd.Parameters.AddWithValue("@Selling_Labor", Equivalent_Price)
                Else
                    cmd.Parameters.AddWithValue("@Weight", Me.T_Weight.Text & "g")
                End If
                cmd.Parameters.AddWithValue("@Other1", Me.CB_Choice.Text)
                cmd.Parameters.AddWithValue("@Other2", Me.T_Choice2.Text)
                cmd.Parameters.AddWithValue("@General1", Me.CB_General1.Text)
                cmd.Parameters.AddWithValue("@General2", Me.CB_General2.Text)
                cmd.Parameters.AddWithValue("@General3", Me.CB_General3.Text)
                cmd.Parameters.AddWithValue("@General4", Me.CB_General4.Text)
                cmd.Parameters.AddWithValue("@UOM", UOM)
                cmd.Parameters.AddWithValue("@Qty_Pack", Qty_Pack)
                cmd.Parameters.AddWithValue("@Expiry_Flag", Expiry_Flag)
                cmd.Parameters.AddWithValue("@Expiry_Date", Expiry_Date)
                ' The shared connection is opened and closed around each single insert, once per
                ' label.
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                c += 1
            Loop Until c >= Me.T_QTY.Text
            ' Moves to the next grid row after its labels are staged.
            d += 1
        Loop Until d = Me.DG.RowCount - 1

        If CB_Secondary_Tag.Checked = "True" Then
            PrintJobStatusMonitor.Receiver = "Tag2"
        Else
            PrintJobStatusMonitor.Receiver = "Tag1"
        End If
        PrintJobStatusMonitor.Show()
    End Sub

    ''' <summary>
    ''' Resets the entry fields for a new item. Clearing File_Name, Directory and Inventory_ID keeps
    ''' the image methods from reusing the previous item's image.
    ''' </summary>
    Sub Clear_Fields()
        ' Marks the next item as not yet found in stock.
        Item_Exist_Flag = "0"

        Me.T_Description.Clear()
        Me.CB_Category.Text = ""
        Me.CB_General4.Text = ""
        Me.CB_General3.Text = ""
        Me.CB_Brand.Text = ""
        Me.CB_General1.Text = ""
        Me.CB_General2.Text = ""
        Me.T_Cost_Price_LBP.Clear()
        Me.T_Cost_Price_Usd.Clear()
        Me.T_Selling_Price_LBP.Clear()
        Me.T_Selling_Price_USD.Clear()
        Me.T_QTY.Clear()
        Me.CB_Choice.Text = ""
        Me.T_Selling_Price_EUR.Clear()

        Me.T_Cost_Price_EUR.Clear()

        Me.T_Barcode.Clear()
        Me.T_Weight.Clear()

        Me.T_Percentage_Inc.Clear()

        Me.CB_Secondary_Tag.Checked = False


        Me.File_Name = ""
        Me.Directory = ""
        Me.Inventory_ID = ""
        Me.PB_Gallery1.BackgroundImage = Nothing
        Me.T_Barcode.Focus()
        Me.CB_Multiple_Qty.Checked = False
        ' The expiry date returns to today with expiry unticked, and the cursor goes back to the
        ' barcode box for the next scan.
        Me.DTP_Expiry_Date.Value = Today
        Me.CB_Expiry.Checked = False
        Me.T_Minimum_Qty.Clear()

    End Sub

    ''' <summary>
    ''' Rebinds DG to the current order's lines, applies column visibility, and recomputes the total
    ''' boxes from the database, not from the grid.
    ''' </summary>
    Sub Load_Grid()

        'Grid Settings
        Dim dsTotal As DataTable

        sql = " select   "

        ' With images stored in the database, Image_DB comes first in the select list and fills
        ' the image column at index 1.
        If ConfigurationManager.AppSettings.Get("Images Location") = "DB" Then
            Me.sql = Me.sql & "   Image_DB, "
        End If

        ' Headers are aliased to the configured labels from Frm_Main, so the header text varies
        ' while the column positions do not.
        Me.sql = Me.sql & " ID,Warehouse,Barcode, Description,
                General1 as  '" & Frm_Main.General1 & "',General2 as  '" & Frm_Main.General2 & "',
                QTY, UOM, 
                Cost_Price_LBP as [Cost_Price_" & Frm_Main.Secondary_Currency_Label & "],
                Cost_Price_USD as [Cost_Price_" & Frm_Main.Main_Currency_Label & "], 
                Selling_Price_LBP as [Selling_Price_" & Frm_Main.Secondary_Currency_Label & "], 
                Selling_Price_Usd as [Selling_Price_" & Frm_Main.Main_Currency_Label & "],
                Cost_Price_EUR,
                Selling_Price_EUR,Category,Brand,General3 as  '" & Frm_Main.General3 & "', 
                General4 as  '" & Frm_Main.General4 & "',
                Choice as  '" & Frm_Main.Choice1 & "',
                Choice2 as   '" & Frm_Main.Choice2 & "',  Image_File_Name, Image_File_Directory,
                                  Qty_Pack,Expiry_Flag,Expiry_Date
                                  from Purchase_Order_Details  where PO_ID=@PO_ID and delete_flag='0'"

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@PO_ID", Me.T_PO_ID.Text)
        adp = New SqlDataAdapter(cmd)
        Dim ds As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(ds)
        con.Close()

        Me.DG.DataSource = ds

        ' Later indexes treat the selected columns as starting with ID at 2: 10/11 cost in the
        ' secondary/main currency, 12/13 selling, 14/15 EUR, 18 to 21 the optional fields, 22/23
        ' image file name and path.
        Me.DG.Columns.Item(0).Width = 120
        Me.DG.Columns.Item(2).Visible = False

        ' Cost columns 10, 11 and 14 stay hidden unless the user's access right is "2".
        If ConfigurationManager.AppSettings.Get("Choice Coding Cost") = True And
        Frm_Login.T_Access_Right.Text <> "2" Then
            Me.DG.Columns.Item(11).Visible = False
            Me.DG.Columns.Item(10).Visible = False
            Me.DG.Columns.Item(14).Visible = False
        End If

        ' With optional stock items switched off, the General and Choice columns are hidden.
        If ConfigurationManager.AppSettings.Get("Stock Optional Items") = "False" Then
            Me.DG.Columns.Item(6).Visible = False
            Me.DG.Columns.Item(7).Visible = False

            Me.DG.Columns.Item(18).Visible = False
            Me.DG.Columns.Item(19).Visible = False
            Me.DG.Columns.Item(20).Visible = False
            Me.DG.Columns.Item(21).Visible = False
        End If


        ' A secondary currency label of "-" hides the secondary cost and selling columns.
        If Frm_Main.Secondary_Currency_Label = "-" Then
            Me.DG.Columns.Item(10).Visible = False
            Me.DG.Columns.Item(12).Visible = False
        End If

        ' EUR cost and selling columns are always hidden, whatever was set above.
        Me.DG.Columns.Item(15).Visible = False
        Me.DG.Columns.Item(14).Visible = False


        Me.DG.Columns.Item(1).Width = 150
        ' The file-path columns are shown only when images are stored as files, since their paths
        ' are then used to load the pictures.
        If ConfigurationManager.AppSettings.Get("Image") = "True" Then

            If ConfigurationManager.AppSettings.Get("Images Location") = "DB" Then
                Me.DG.Columns.Item(1).Visible = True
                Me.DG.Columns.Item(22).Visible = False
                Me.DG.Columns.Item(23).Visible = False
            Else
                Me.DG.Columns.Item(1).Visible = True
                Me.DG.Columns.Item(22).Visible = True
                Me.DG.Columns.Item(23).Visible = True

                Dim i As Int16
                Dim Inv_ID As String
                Try
                    i = 0
                    Do
                        ' Covers rows 0 to Rows.Count - 2. Any failure, such as a missing file,
                        ' leaves the Try, so that row and every row after it keep no picture.
                        Inv_ID = DG.Item(22, i).Value.ToString

                        ' ReadAllBytes loads the whole file and releases it before the image is
                        ' decoded from memory. Each such row is made 90 pixels high to show its
                        ' thumbnail.
                        Me.DG.Rows(i).Cells(1).Value = Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(Me.DG.Item(23, i).Value.ToString)))

                        Me.DG.Rows(i).Height = 90

                        i += 1
                    Loop Until i = Me.DG.Rows.Count - 1
                Catch

                End Try

            End If


            ' Stretch fits each image to its cell, whether it came from Image_DB or from a file.
            CType(Me.DG.Columns.Item(1), DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Stretch
        Else
            Me.DG.Columns.Item(1).Visible = False
            Me.DG.Columns.Item(22).Visible = False
            Me.DG.Columns.Item(23).Visible = False
        End If


        ' Dividing by (1 - 0.01 * Discounted_Percentage) recovers the price before discount: 90
        ' after a 10% discount gives 90 / 0.9 = 100, and a discounted amount of 10. A line with a
        ' 100% discount keeps a price of 0 and a divisor of 0, so its price before discount is its
        ' quantity times its unit cost, made as Add_Stock_Item makes it from the cost prices and
        ' the buying rate.
        Dim Before_Discount As String = "case when Discounted_Percentage<>100 then Price_After_Discount / (1-0.01*Discounted_Percentage) " &
            "when Cost_Price_LBP=0 then QTY*Cost_Price_Usd else QTY*(Cost_Price_Usd+Cost_Price_LBP" &
            If(ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply", "*", "/") & "@Rate) end"
        ' Returns one row: net price total, VAT total, total before discount, and their
        ' difference, which is the discounted amount.
        sql = "Select Sum(Price_After_Discount) ,Sum(VAT_Amount), 
                Sum(" & Before_Discount & "),
                Sum(" & Before_Discount & ")-Sum(Price_After_Discount)
               from purchase_Order_Details where PO_ID=@PO_ID and delete_flag='0' "

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@PO_ID", Me.T_PO_ID.Text)
        ' Val gives 0 for text that is not a number, so @Rate is 0 when the buying rate box holds
        ' no number.
        cmd.Parameters.AddWithValue("@Rate", CDec(Val(Me.T_Buying_Exchange_Rate.Text)))
        adp = New SqlDataAdapter(cmd)
        dsTotal = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dsTotal)
        con.Close()

        Me.DG_Temp.DataSource = dsTotal
        Try

            ' With Divide the equivalent is total times rate, rounded to a whole number: 120.5 at
            ' 15000 gives 1807500, shown as "1,807,500.00". With any other setting it is total
            ' divided by rate.
            If ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
                Me.T_Total_Cost_Price.Text = Math.Round(CDbl(Me.DG_Temp.Item(0, 0).Value.ToString), 2)
                Me.T_Total_Cost_Price_Equivalent.Text = Math.Round(CDbl(Me.T_Total_Cost_Price.Text) * CDbl(Me.T_Buying_Exchange_Rate.Text))
            Else
                Me.T_Total_Cost_Price.Text = Math.Round(CDbl(Me.DG_Temp.Item(0, 0).Value.ToString), 2)
                Me.T_Total_Cost_Price_Equivalent.Text = Math.Round(CDbl(Me.T_Total_Cost_Price.Text) / CDbl(Me.T_Buying_Exchange_Rate.Text))
            End If
            Me.T_Total_Cost_Price_Equivalent.Text = Format(Me.T_Total_Cost_Price_Equivalent.Text, "Standard")
            ' The VAT sum seeds both the override box and the total VAT box, so any earlier
            ' override is replaced.
            Me.T_VAT_Price_Override.Text = Me.DG_Temp.Item(1, 0).Value.ToString
            Me.T_Total_VAT_Amount.Text = Me.T_VAT_Price_Override.Text
            Me.T_Total_Before_Discount.Text = Math.Round(CDbl(Me.DG_Temp.Item(2, 0).Value.ToString), 2)
            Me.T_Total_Discounted_Amount.Text = Me.DG_Temp.Item(3, 0).Value.ToString

        Catch
            ' An order with no lines returns NULL sums, which makes CDbl throw. Every total box
            ' then shows "0", not the totals of lines deleted since.
            Me.T_Total_Cost_Price.Text = "0"
            Me.T_Total_Cost_Price_Equivalent.Text = "0"
            Me.T_VAT_Price_Override.Text = "0"
            Me.T_Total_VAT_Amount.Text = "0"
            Me.T_Total_Before_Discount.Text = "0"
            Me.T_Total_Discounted_Amount.Text = "0"
        End Try

        ' The override price restarts from the freshly computed total after each reload.
        Me.T_Override_Price.Text = Me.T_Total_Cost_Price.Text

        Dim ds1 As DataTable
        Try

            ' Total quantity counts units across all non-deleted lines, including fractional
            ' quantities of weighed UOMs.
            sql = "Select sum(Qty) from purchase_Order_Details where PO_ID=@PO_ID and delete_flag='0' "

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@PO_ID", Me.T_PO_ID.Text)
            adp = New SqlDataAdapter(cmd)
            ds1 = New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(ds1)
            con.Close()

            ' A NULL sum, of an order with no lines, cannot be converted to text. The Catch then
            ' shows a total quantity of 0.
            Me.T_Total_Qty.Text = ds1.Rows(0).ItemArray(0)
        Catch
            Me.T_Total_Qty.Text = "0"
        End Try
        ' Empties the multiple-barcodes table and rebinds its grid, so no barcodes from a previous
        ' item remain shown.
        Me.dsMultiple_Barcodes.Clear()
        Me.DG_Multiple_Barcodes.DataSource = Me.dsMultiple_Barcodes
    End Sub

    ''' <summary>
    ''' Character 39 is the single quote; it is blocked and every other key passes.
    ''' </summary>
    Private Sub CB_Choice_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Choice.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' For pieces (UOM "pc" or blank) only digits and backspace are accepted. Other units also
    ''' accept one decimal point, rejected once the text already contains one.
    ''' </summary>
    Private Sub T_QTY_Box_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_QTY.KeyPress
        If CB_UOM.Text = "pc" Or CB_UOM.Text = "" Then
            If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        Else
            If (Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 _
    Or Asc(e.KeyChar) = 46) Then
                If e.KeyChar = "." Then
                    If (Me.T_QTY.Text.IndexOf(".") > -1) Then
                        e.Handled = True
                    End If
                End If
            Else
                e.Handled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Accepts digits, backspace and a single decimal point in the EUR cost box.
    ''' </summary>
    Private Sub T_Cost_Price_EUR_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Cost_Price_EUR.KeyPress
        If (Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 _
       Or Asc(e.KeyChar) = 46) Then
            If e.KeyChar = "." Then
                If (Me.T_Cost_Price_EUR.Text.IndexOf(".") > -1) Then
                    e.Handled = True
                End If
            End If
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same rule as the EUR cost box, applied to the EUR selling box.
    ''' </summary>
    Private Sub T_Selling_Price_EUR_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Selling_Price_EUR.KeyPress
        If (Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 _
       Or Asc(e.KeyChar) = 46) Then
            If e.KeyChar = "." Then
                If (Me.T_Selling_Price_EUR.Text.IndexOf(".") > -1) Then
                    e.Handled = True
                End If
            End If
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Reverses the markup: cost = selling / (1 + percentage / 100). LBP is then rounded up to the
    ''' next 500, so 61000 at 20% gives 50833.33, then 51000. USD keeps three decimals and EUR two.
    ''' CInt rounds a fractional percentage to a whole number.
    ''' </summary>
    Private Sub B_Calculate_Cost_Click(sender As Object, e As EventArgs) Handles B_Calculate_Cost.Click
        If Me.T_Percentage_Inc.Text <> "" Then
            If Me.T_Selling_Price_LBP.Text <> "" Then
                Me.T_Cost_Price_LBP.Text = CDbl(Me.T_Selling_Price_LBP.Text) / (1 + CInt(Me.T_Percentage_Inc.Text) / 100)
                Me.T_Cost_Price_LBP.Text = Math.Ceiling(CDbl(Me.T_Cost_Price_LBP.Text) / 500) * 500
            End If
            If Me.T_Selling_Price_USD.Text <> "" Then
                Me.T_Cost_Price_Usd.Text = CDbl(Me.T_Selling_Price_USD.Text) / (1 + CInt(Me.T_Percentage_Inc.Text) / 100)
                Me.T_Cost_Price_Usd.Text = Math.Round(CDbl(Me.T_Cost_Price_Usd.Text), 3)
            End If
            If Me.T_Selling_Price_EUR.Text <> "" Then
                Me.T_Cost_Price_EUR.Text = CDbl(Me.T_Selling_Price_EUR.Text) / (1 + CInt(Me.T_Percentage_Inc.Text) / 100)
                Me.T_Cost_Price_EUR.Text = Math.Round(CDbl(Me.T_Cost_Price_EUR.Text), 2)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Applies the markup as cost * percentage / 100 + cost, unrounded: a cost of 10 at 25% gives
    ''' 12.5. Empty cost boxes leave their selling boxes untouched.
    ''' </summary>
    Private Sub B_Calculate_Selling_Click(sender As Object, e As EventArgs) Handles B_Calculate_Selling.Click
        If Me.T_Percentage_Inc.Text <> "" Then
            If Me.T_Cost_Price_LBP.Text <> "" Then
                Me.T_Selling_Price_LBP.Text = CDbl(Me.T_Cost_Price_LBP.Text) * (CInt(Me.T_Percentage_Inc.Text) / 100) + CDbl(Me.T_Cost_Price_LBP.Text)
            End If
            If Me.T_Cost_Price_Usd.Text <> "" Then
                Me.T_Selling_Price_USD.Text = CDbl(Me.T_Cost_Price_Usd.Text) * (CInt(Me.T_Percentage_Inc.Text) / 100) + CDbl(Me.T_Cost_Price_Usd.Text)
            End If
            If Me.T_Cost_Price_EUR.Text <> "" Then
                Me.T_Selling_Price_EUR.Text = CDbl(Me.T_Cost_Price_EUR.Text) * (CInt(Me.T_Percentage_Inc.Text) / 100) + CDbl(Me.T_Cost_Price_EUR.Text)
            End If
        End If
    End Sub


    ''' <summary>
    ''' The General3 and General4 boxes, like Brand and Choice, block the single quote.
    ''' </summary>
    Private Sub CB_Gender_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_General3.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub CB_Season_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_General4.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    Private Sub CB_Brand_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Brand.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
End Class
