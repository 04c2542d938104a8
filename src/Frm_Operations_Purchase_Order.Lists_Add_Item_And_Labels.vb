' Fills the purchase-order form's lookup combo boxes, validates and saves purchase-order detail
' lines, copies their images, and stages barcode label rows. Every database step reuses the
' form-level sql, cmd, adp and con fields and opens and closes con around each statement. Query
' results are read by binding them to the scratch grid DG_Temp and reading its cells. B_Add_Click
' validates the entry fields, fills blanks with defaults, calls Add_Stock_Item once plus once per
' multiple-quantity row, then calls Clear_Fields. Add_Stock_Item inserts a row, finds its id by
' entry date, stores the image through Create_Image_Purchase_Order and updates the row's image
' columns, while the two print methods empty Z_Barcode and insert one row per label unit before
' showing PrintJobStatusMonitor.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Configuration

Partial Public Class Frm_Operations_Purchase_Order
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Repeats one pattern per lookup table: clear the target combos, run the select, bind the
    ''' result to DG_Temp, then copy column 0 of each grid row into the combos. Because of the outer
    ''' Try, a failure in any query, such as con.Open throwing, silently skips that list and every
    ''' list after it.
    ''' </summary>
    Public Sub load_drop_down_lists()
        Try
            CB_Brand.Items.Clear()
            sql = " select Brand FROM Setup_Brands order by Brand Asc "
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt004 = New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            ' Fill loads the rows into the table, but they are read back through DG_Temp, which
            ' every block here and Add_Stock_Item rebind, so each loop must finish before the
            ' grid's DataSource changes again.
            adp.Fill(dt004)
            con.Close()
            DG_Temp.DataSource = dt004
            ' The Do body runs before the test, and the loop stops when i reaches Rows.Count - 1,
            ' leaving the last grid row unread; with 4 grid rows, indexes 0 to 2 are added. Any
            ' exception from a cell read ends the loop through the empty Catch and keeps the items
            ' already added.
            Try
                Dim i As Int16 = 0
                Do
                    CB_Brand.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                    i = i + 1
                Loop Until i = DG_Temp.Rows.Count - 1
            Catch
            End Try

            ' One pass over the grid feeds both CB_General1 and CB_General1_1 with the same
            ' values.
            CB_General1.Items.Clear()
            CB_General1_1.Items.Clear()
            sql = " select General FROM Setup_General1 order by General asc"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt0 = New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt0)
            con.Close()
            DG_Temp.DataSource = dt0
            Try
                Dim i As Int16 = 0
                Do
                    CB_General1.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                    CB_General1_1.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                    i = i + 1
                Loop Until i = DG_Temp.Rows.Count - 1
            Catch
            End Try


            ' As with General1, one pass fills both CB_General2 and CB_General2_1.
            CB_General2.Items.Clear()
            CB_General2_1.Items.Clear()
            sql = " select General FROM Setup_General2 order by General asc"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt1 = New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt1)
            con.Close()
            DG_Temp.DataSource = dt1
            Try
                Dim i As Int16 = 0
                Do
                    CB_General2.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                    CB_General2_1.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                    i = i + 1
                Loop Until i = DG_Temp.Rows.Count - 1
            Catch
            End Try

            CB_General3.Items.Clear()
            sql = " select General FROM Setup_General3 order by General asc"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt2 = New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt2)
            con.Close()
            DG_Temp.DataSource = dt2
            Try
                Dim i As Int16 = 0
                Do
                    CB_General3.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                    i = i + 1
                Loop Until i = DG_Temp.Rows.Count - 1
            Catch
            End Try

            CB_General4.Items.Clear()
            sql = " select General FROM Setup_General4 order by General asc"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt3 = New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt3)
            con.Close()
            DG_Temp.DataSource = dt3
            Try
                Dim i As Int16 = 0
                Do
                    CB_General4.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                    i = i + 1
                Loop Until i = DG_Temp.Rows.Count - 1
            Catch
            End Try


            ' Unlike the blocks above, the Choice loop ends at Rows.Count, so every grid row is
            ' read; with 4 rows, indexes 0 to 3 are added.
            CB_Choice.Items.Clear()
            sql = " select Choice FROM Setup_Choice order by Choice asc"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt4 = New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt4)
            con.Close()
            DG_Temp.DataSource = dt4
            Try
                Dim i As Int16 = 0
                Do
                    CB_Choice.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                    i = i + 1
                Loop Until i = DG_Temp.Rows.Count

            Catch
            End Try


            CB_Category.Items.Clear()
            ' Only categories whose Delete_Flag is the text '0' are listed, and this loop also
            ' reads up to Rows.Count.
            sql = " select Item_category FROM Setup_Category Where Delete_Flag ='0' order by Item_Category ASC "
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt5 = New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt5)
            con.Close()
            DG_Temp.DataSource = dt5
            Try
                Dim i As Int16 = 0
                Do
                    CB_Category.Items.Add(DG_Temp.Item(0, i).Value.ToString)
                    i = i + 1
                Loop Until i = DG_Temp.Rows.Count
            Catch
            End Try

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Checks the mandatory fields in a fixed order and shows only the first failing message, so
    ''' nothing is saved unless every check passes. Cost and selling price each pass when at least
    ''' one of the LBP, USD or EUR boxes is filled. VB string comparison treats Nothing as equal to
    ''' "", so an unset S_ID also fails.
    ''' </summary>
    Private Sub B_Add_Click(sender As Object, e As EventArgs) Handles B_Add.Click
        If T_Barcode.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Barcode Is Mandatory")

        ElseIf CB_Category.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Category Is Mandatory")
        ElseIf T_Description.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Description Is Mandatory")
        ElseIf T_QTY.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Qty Is Mandatory")
        ElseIf T_Cost_Price_LBP.Text = "" And T_Cost_Price_Usd.Text = "" And T_Cost_Price_EUR.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Cost Price Is Mandatory")
        ElseIf T_Selling_Price_LBP.Text = "" And T_Selling_Price_USD.Text = "" And T_Selling_Price_EUR.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Selling Price Is Mandatory")
        ElseIf S_ID = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Supplier Is Mandatory")
        Else
            ' Blank optional boxes get defaults before the insert, unit "pc" and "0" for prices
            ' and weight, so Add_Stock_Item always binds text; the defaults stay visible until
            ' Clear_Fields runs.
            If CB_UOM.Text = "" Then CB_UOM.Text = "pc"
            If T_Cost_Price_Usd.Text = "" Then T_Cost_Price_Usd.Text = "0"
            If T_Cost_Price_LBP.Text = "" Then T_Cost_Price_LBP.Text = "0"
            If T_Selling_Price_USD.Text = "" Then T_Selling_Price_USD.Text = "0"

            If T_Selling_Price_LBP.Text = "" Then T_Selling_Price_LBP.Text = "0"
            If T_Selling_Price_EUR.Text = "" Then T_Selling_Price_EUR.Text = "0"
            If T_Cost_Price_EUR.Text = "" Then T_Cost_Price_EUR.Text = "0"
            If T_Weight.Text = "" Then T_Weight.Text = "0"
            Secondary_Flag = "0"
            ' The first insert always uses the form's own General1, General2 and QTY values;
            ' further rows follow only when multiple quantities are checked.
            Add_Stock_Item()
            If CB_Multiple_Qty.Checked = True Then

                ' Each DG_Multiple_QTY row overwrites General1, General2 and QTY from columns 2, 3
                ' and 4 and inserts another line with every other field unchanged. The loop stops
                ' at RowCount - 1, so with 3 grid rows only rows 0 and 1 produce extra lines.
                Dim i As Integer = 0
                Do
                    Me.CB_General1.Text = Me.DG_Multiple_QTY.Item(2, i).Value.ToString
                    Me.CB_General2.Text = Me.DG_Multiple_QTY.Item(3, i).Value.ToString
                    Me.T_QTY.Text = Me.DG_Multiple_QTY.Item(4, i).Value.ToString
                    Add_Stock_Item()
                    i = i + 1

                Loop Until i = Me.DG_Multiple_QTY.RowCount - 1

            End If

            ' Clear_Fields must come after the multiple-quantity loop, because every insert reads
            ' the form fields it clears.
            Clear_Fields()
        End If
    End Sub
    ''' <summary>
    ''' Inserts one Purchase_Order_Details row from the form, recovers that row's id, stores its
    ''' image, rewrites the image columns, and then refreshes through Load_Grid and
    ''' Load_Next_Barcode.
    ''' </summary>
    Public Sub Add_Stock_Item()

        ' QTY_Ordered, Cost_Price_Additional, P_ID and Delete_Flag are written as the literal '0';
        ' QTY_Original and QTY both take T_QTY, and Delivery_Date, Entry_Date and Last_Modified
        ' all take the Entry_Date variable.
        sql = "Insert into Purchase_Order_Details(" &
            "UOM," &
            "PO_ID," &
            "Weight," &
            "Barcode," &
            "Barcode_Num," &
            "S_ID," &
            "Description," &
            "Category," &
            "Brand," &
            "General1," &
            "General2," &
            "General3," &
            "General4," &
            "Choice," &
            "Choice2," &
            "QTY_Original," &
            "QTY," &
            "QTY_Ordered," &
            "Delivery_Date," &
            "Cost_Price_Usd," &
            "Cost_Price_LBP," &
            "Cost_Price_Eur," &
            "Cost_Price_Additional," &
            "Selling_Price_USd," &
            "Selling_Price_LBP," &
            "Selling_Price_Eur," &
            "P_ID," &
            "Entry_Date," &
            "Last_Modified," &
            "Last_Modified_by," &
            "Delete_Flag," &
            "Image_File_Name," &
            "Image_File_Directory" &
            ") VALUES " &
            " (  @UOM,@PO_ID,@Weight,@Barcode," &
             "@Barcode_Num,@S_ID,@Description,@Category,@Brand,@General1," &
             "@General2,@General3,@General4,@Choice,@Choice2,@QTY_Original,@QTY," &
             "'0',@Delivery_Date,@Cost_Price_Usd,@Cost_Price_LBP,@Cost_Price_Eur," &
             "'0',@Selling_Price_USd,@Selling_Price_LBP,@Selling_Price_Eur," &
             "'0',@Entry_Date,@Last_Modified,@Last_Modified_by ," &
             "'0',@Image_File_Name,@Image_File_Directory)"

        ' All values are bound as text from the controls, so SQL Server converts them to the
        ' column types at insert; If(x, "") sends an empty string instead of Nothing for the form
        ' variables.
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@UOM", CB_UOM.Text)
        cmd.Parameters.AddWithValue("@PO_ID", T_PO_ID.Text)
        cmd.Parameters.AddWithValue("@Weight", T_Weight.Text)
        cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
        cmd.Parameters.AddWithValue("@Barcode_Num", If(Next_Barcode, ""))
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
        cmd.Parameters.AddWithValue("@QTY_Original", T_QTY.Text)
        cmd.Parameters.AddWithValue("@QTY", T_QTY.Text)
        cmd.Parameters.AddWithValue("@Delivery_Date", If(Entry_Date, ""))
        cmd.Parameters.AddWithValue("@Cost_Price_Usd", T_Cost_Price_Usd.Text)
        cmd.Parameters.AddWithValue("@Cost_Price_LBP", T_Cost_Price_LBP.Text)
        cmd.Parameters.AddWithValue("@Cost_Price_Eur", T_Cost_Price_EUR.Text)
        cmd.Parameters.AddWithValue("@Selling_Price_USd", T_Selling_Price_USD.Text)
        cmd.Parameters.AddWithValue("@Selling_Price_LBP", T_Selling_Price_LBP.Text)
        cmd.Parameters.AddWithValue("@Selling_Price_Eur", T_Selling_Price_EUR.Text)
        cmd.Parameters.AddWithValue("@Entry_Date", If(Entry_Date, ""))
        cmd.Parameters.AddWithValue("@Last_Modified", If(Entry_Date, ""))
        cmd.Parameters.AddWithValue("@Last_Modified_by", Frm_Login.T_USER.Text.ToUpper)
        cmd.Parameters.AddWithValue("@Image_File_Name", If(File_Name, ""))
        ' This path uses PO_Directory as left by an earlier call; the Update below replaces both
        ' image columns with the final values.
        cmd.Parameters.AddWithValue("@Image_File_Directory", PO_Directory & File_Name)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        ' The new row's id is found by matching Entry_Date and taking the highest id, so rows
        ' sharing one Entry_Date value resolve to the latest inserted. Reading DG_Temp cell (0,0)
        ' throws if no row matched.
        sql = "Select id from Purchase_Order_Details where entry_date =@Entry_Date order by id desc"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Entry_Date", If(Entry_Date, ""))
        adp = New SqlDataAdapter(cmd)
        Dim dt00 = New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt00)
        con.Close()
        DG_Temp.DataSource = dt00
        POD_ID = DG_Temp.Item(0, 0).Value.ToString

        ' A chosen image is copied under the configured directory; otherwise the row points at a
        ' fixed placeholder. The else branch sets File_Name to "Empty.jpg" and keeps it, so a
        ' second call before Clear_Fields, as in the multiple-quantity loop, takes the first
        ' branch.
        If Not File_Name = "" Then
            ' PO_Directory is re-read from the PO_Directory app setting on each call, so the
            ' subfolder that Create_Image_Purchase_Order appends does not pile up across calls.
            PO_Directory = System.Configuration.ConfigurationManager.AppSettings.Get("PO_Directory")
            Create_Image_Purchase_Order()
        Else
            File_Name = "Empty.jpg"
            PO_Directory = "C:\Backoffice\Gallery\"

        End If
        ' Example: a setting of "X:\PO\", PO id 15 and File_Name "a.jpg" give Image_File_Directory
        ' "X:\PO\15\a.jpg"; with no image it becomes "C:\Backoffice\Gallery\Empty.jpg".
        sql = "Update Purchase_Order_Details set Image_File_Name=@Image_File_Name,Image_File_Directory=@Image_File_Directory 
            where id=@id"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Image_File_Name", If(File_Name, ""))
        cmd.Parameters.AddWithValue("@Image_File_Directory", PO_Directory & File_Name)
        cmd.Parameters.AddWithValue("@id", If(POD_ID, ""))
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        ' Both refreshes run after each insert, so in the multiple-quantity loop every row binds
        ' Next_Barcode as it stands after the previous call.
        Load_Grid()
        Load_Next_Barcode()
    End Sub
    ''' <summary>
    ''' Appends the PO id folder to PO_Directory, which must therefore end with a backslash, creates
    ''' the folder when missing, and passes the source path held in Directory to
    ''' Cls_Image_Compress_Save.Image_Compress_Save. The call is skipped when the source already
    ''' equals the target file path, so source and target are never the same file.
    ''' </summary>
    Public Sub Create_Image_Purchase_Order()
        PO_Directory = PO_Directory & T_PO_ID.Text & "\"
        If Not System.IO.Directory.Exists(PO_Directory) Then
            System.IO.Directory.CreateDirectory(PO_Directory)
        End If

        If Not Directory = PO_Directory & File_Name Then
            Cls_Image_Compress_Save.Image_Compress_Save(Directory, PO_Directory, File_Name)
        End If



    End Sub
    ''' <summary>
    ''' Same steps as Create_Image_Purchase_Order, but under Image_Directory and an Inventory_ID
    ''' folder; each call appends again, so Image_Directory must be reset to its base before every
    ''' call.
    ''' </summary>
    Public Sub Create_Image()
        Image_Directory = Image_Directory & Inventory_ID & "\"
        If Not System.IO.Directory.Exists(Image_Directory) Then
            System.IO.Directory.CreateDirectory(Image_Directory)
        End If

        If Not Directory = Image_Directory & File_Name Then
            Cls_Image_Compress_Save.Image_Compress_Save(Directory, Image_Directory, File_Name)
        End If



    End Sub
    ''' <summary>
    ''' Empties Z_Barcode, then inserts one label row per unit of T_QTY for the item on the form;
    ''' the empty Catch lets the inserts go ahead even when the delete fails.
    ''' </summary>
    Public Sub Print_Barcode()
        Try
            sql = " delete Z_Barcode"
            cmd = New SqlCommand(sql, con)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        Catch
        End Try
        ' The Do loop runs once before testing, and x is compared with T_QTY.Text as a number; a
        ' QTY of 3 gives rows for x = 0, 1 and 2.
        Dim x As Int16 = 0
        Do
            ' Both totals combine all three selling-price boxes with the Frm_Main sell rates. With
            ' USD 2, EUR 0, LBP 0 and LBP_RATE_SELL 89500, PRICE_LBP = 2 * 89500 = 179000 and
            ' Price_USD = 0 / 89500 + 0 + 2 = 2.
            PRICE_LBP = CDbl(T_Selling_Price_USD.Text) * Frm_Main.LBP_RATE_SELL + (T_Selling_Price_EUR.Text * Frm_Main.EURO_RATE_SELL) + CInt(T_Selling_Price_LBP.Text)
            Price_USD = (T_Selling_Price_LBP.Text / Frm_Main.LBP_RATE_SELL) + (T_Selling_Price_EUR.Text * Frm_Main.EURO_RATE_SELL) + CDbl(T_Selling_Price_USD.Text)
            ' Format "Standard" adds grouping and two decimals, and Replace strips every ".00", so
            ' under comma grouping and a dot decimal 179000 becomes "179,000" and 2 becomes "2".
            Price_USD = Format(Price_USD, "Standard")
            Price_USD = Replace(Price_USD, ".00", "")
            PRICE_LBP = Format(PRICE_LBP, "Standard")
            PRICE_LBP = Replace(PRICE_LBP, ".00", "")
            ' The Currency Control setting picks which total goes on the label; for any other
            ' value Price keeps what an earlier call set.
            If System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then

                Price = Frm_Main.Main_Currency_Label & Price_USD
            ElseIf (System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply") Then

                Price = Frm_Main.Main_Currency_Label & PRICE_LBP
            End If

            ' T_Weight is compared as a number, so a zero weight drops the Weight column from the
            ' insert; otherwise the weight is stored as text with "g" added, for example "250g".
            If T_Weight.Text = 0 Then
                sql = "insert into Z_Barcode ( Barcode,Description,Price,Other1,Other2,General1,General2,General3,General4) values (@Barcode,@Description,@Price,@Other1,@Other2,@General1,@General2,@General3,@General4)"
            Else
                sql = "insert into Z_Barcode ( Barcode,Description,Price,Weight,Other1,Other2,General1,General2,General3,General4) values (@Barcode,@Description,@Price,@Weight,@Other1,@Other2,@General1,@General2,@General3,@General4)"
            End If
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
            cmd.Parameters.AddWithValue("@Description", T_Description.Text)
            cmd.Parameters.AddWithValue("@Price", If(Price, ""))
            cmd.Parameters.AddWithValue("@Weight", T_Weight.Text & "g")
            cmd.Parameters.AddWithValue("@Other1", CB_Choice.Text)
            cmd.Parameters.AddWithValue("@Other2", T_Choice2.Text)
            cmd.Parameters.AddWithValue("@General1", CB_General1.Text)
            cmd.Parameters.AddWithValue("@General2", CB_General2.Text)
            cmd.Parameters.AddWithValue("@General3", CB_General3.Text)
            cmd.Parameters.AddWithValue("@General4", CB_General4.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            x = x + 1
        Loop Until x = T_QTY.Text
        ' Z_Barcode is fully written before PrintJobStatusMonitor is shown, and Receiver is set
        ' before Show.
        PrintJobStatusMonitor.Receiver = "Tag1"
        PrintJobStatusMonitor.Show()
    End Sub
    ''' <summary>
    ''' Does the same as Print_Barcode for every DG row except the last, first loading each row's
    ''' fields into the form controls, which keep the last row's values afterwards.
    ''' </summary>
    Public Sub Print_Barcode_All()
        Try
            sql = " delete Z_Barcode"
            cmd = New SqlCommand(sql, con)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        Catch

        End Try
        ' x counts labels within a row and is reset for each row, while i walks DG rows until
        ' RowCount - 1.
        Dim x As Integer = 0

        Dim i As Integer = 0

        Do

            ' DG columns read here are 3 barcode, 4 description, 5 and 6 General1 and General2, 7
            ' quantity, and 17 to 20 General3, General4, Choice and Choice2. The description goes
            ' into the Description variable, not T_Description.
            T_Barcode.Text = Me.DG.Item(3, i).Value.ToString
            Description = Me.DG.Item(4, i).Value.ToString
            CB_General1.Text = Me.DG.Item(5, i).Value.ToString
            CB_General2.Text = Me.DG.Item(6, i).Value.ToString
            T_QTY.Text = Me.DG.Item(7, i).Value.ToString
            CB_General3.Text = Me.DG.Item(17, i).Value.ToString
            CB_General4.Text = Me.DG.Item(18, i).Value.ToString
            CB_Choice.Text = Me.DG.Item(19, i).Value.ToString
            T_Choice2.Text = Me.DG.Item(20, i).Value.ToString

            x = 0
            Do
                ' Prices come from DG columns 12 (USD), 14 (EUR) and 11 (LBP), combined with the
                ' same formulas as in Print_Barcode.
                PRICE_LBP = CDbl(Me.DG.Item(12, i).Value.ToString) * Frm_Main.LBP_RATE_SELL + (Me.DG.Item(14, i).Value.ToString * Frm_Main.EURO_RATE_SELL) + CInt(Me.DG.Item(11, i).Value.ToString)
                Price_USD = (Me.DG.Item(11, i).Value.ToString / Frm_Main.LBP_RATE_SELL) + (Me.DG.Item(14, i).Value.ToString * Frm_Main.EURO_RATE_SELL) + CDbl(Me.DG.Item(12, i).Value.ToString)
                Price_USD = Format(Price_USD, "Standard")
                Price_USD = Replace(Price_USD, ".00", "")
                PRICE_LBP = Format(PRICE_LBP, "Standard")
                PRICE_LBP = Replace(PRICE_LBP, ".00", "")
                If System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then

                    Price = Frm_Main.Main_Currency_Label & Price_USD
                ElseIf (System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply") Then

                    Price = Frm_Main.Main_Currency_Label & PRICE_LBP
                End If

                ' Weight comes from the form's T_Weight for every row, not from DG; a blank box is
                ' first set to "0" so the numeric comparison can run.
                If T_Weight.Text = "" Then T_Weight.Text = "0"
                If T_Weight.Text = 0 Then
                    sql = "insert into Z_Barcode ( Barcode,Description,Price,Other1,Other2,General1,General2,General3,General4) values (@Barcode,@Description,@Price,@Other1,@Other2,@General1,@General2,@General3,@General4)"
                Else
                    sql = "insert into Z_Barcode ( Barcode,Description,Price,Weight,Other1,Other2,General1,General2,General3,General4) values (@Barcode,@Description,@Price,@Weight,@Other1,@Other2,@General1,@General2,@General3,@General4)"
                End If
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
                cmd.Parameters.AddWithValue("@Description", If(Description, ""))
                cmd.Parameters.AddWithValue("@Price", If(Price, ""))
                cmd.Parameters.AddWithValue("@Weight", T_Weight.Text & "g")
                cmd.Parameters.AddWithValue("@Other1", CB_Choice.Text)
                cmd.Parameters.AddWithValue("@Other2", T_Choice2.Text)
                cmd.Parameters.AddWithValue("@General1", CB_General1.Text)
                cmd.Parameters.AddWithValue("@General2", CB_General2.Text)
                cmd.Parameters.AddWithValue("@General3", CB_General3.Text)
                cmd.Parameters.AddWithValue("@General4", CB_General4.Text)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                x = x + 1
            Loop Until x = T_QTY.Text
            i = i + 1

        Loop Until i = Me.DG.RowCount - 1
        PrintJobStatusMonitor.Receiver = "Tag1"
        PrintJobStatusMonitor.Show()
    End Sub
    ''' <summary>
    ''' Resets the entry fields for the next item. With File_Name, Directory and Inventory_ID
    ''' cleared, the next Add_Stock_Item takes the placeholder-image branch, while CB_UOM, T_Choice2
    ''' and T_PO_ID are left as they are and carry over.
    ''' </summary>
    Public Sub Clear_Fields()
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

        File_Name = ""
        Directory = ""
        Inventory_ID = ""
        PB_Gallery1.BackgroundImage = Nothing
        T_Barcode.Focus()
        ' Unchecking CB_Multiple_Qty means the next B_Add_Click replays no DG_Multiple_QTY rows
        ' unless it is checked again.
        CB_Multiple_Qty.Checked = False

    End Sub


End Class
