' Copies quotation lines and appointment services into the Order_Buffer table, and builds the two
' touch grids used for picking services. Move_Order_To_Quote and Check_Appointment_Details follow
' the same path. A query fills DG_Temp, a loop reads each grid row into form-level fields, and one
' insert per row goes to Order_Buffer. After the loop, Load_Order_Buffer and then
' B_Submit_Order_Click run once. Load_Grid_H fills the header grid, and Load_Grid_Main builds the
' DG_Menu tile page selected by Header and Header_Row, while DG_Menu_CellClick checks the client,
' room and therapist before handing a click to Order_Grid. All methods share the form's con, cmd,
' adp and sql fields, so each command opens and closes con around itself.
Imports System.Data.SqlClient

Partial Public Class Frm_Operations_New
    Inherits System.Windows.Forms.Form

    '<----FastOrder---->
    'end<----FastOrder---->

    Sub Move_Order_To_Quote()
        ' Reads the live lines of quotation Q_ID: details whose O_Date matches the quotation
        ' header's O_Date and whose delete_flag is '0', ordered by detail ID so the order lines
        ' keep the quotation's order. The loop depends on these column positions: Description 1,
        ' Price 2, Qty 3, Total 4, Discount 5, Final 6, Cost 7, Category 8, TYPE 10 and the Stock
        ' item ID 11; Barcode (0), the detail ID (9) and O_Date (12) are not read.
        sql = "Select  S.Barcode, qd.Description,qd.PRICE ,qd.QTY,qd.TOTAL_PRICE ,qd.Item_Discount,qd.Final_Price,qd.Cost_Price,
                qd.Category,qd.ID,qd.TYPE,qd.Item_ID, qd.O_Date 
                FROM Stock S, Quotation_Details qd, Quotation_Main Qm where S.ID=qd.item_id 
            and qm.I_ID=@Q_ID and qm.O_Date=qd.O_Date and qd.delete_flag='0'   order by qd.ID asc"
        cmd = New SqlCommand(sql, con)
        ' If(Q_ID, "") gives an empty string when Q_ID is Nothing, so the parameter always carries
        ' a value; the same guard is used on every form field below that may be Nothing.
        cmd.Parameters.AddWithValue("@Q_ID", If(Q_ID, ""))
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        ' Rows are read back by grid position rather than from dt, so DG_Temp's column order must
        ' follow the SELECT list exactly.
        DG_Temp.DataSource = dt

        Dim i As Int32 = 0
        ' The loop tests before each row and stops when i reaches RowCount - 1, so the grid's
        ' last row is never copied: with RowCount 4, rows 0, 1
        ' and 2 are inserted.
        Do While i < DG_Temp.RowCount - 1
            D_ID = DG_Temp.Item(11, i).Value.ToString
            Description = DG_Temp.Item(1, i).Value.ToString
            Price = DG_Temp.Item(2, i).Value.ToString
            ' The quantity is staged in the T_Item_Qty text box rather than in a field, so after
            ' the loop the box shows the last copied row's quantity, and the stock update below
            ' reads it back from there.
            T_Item_Qty.Text = DG_Temp.Item(3, i).Value.ToString
            Total_Price = DG_Temp.Item(4, i).Value.ToString
            Item_Discount = DG_Temp.Item(5, i).Value.ToString
            Final_Price = DG_Temp.Item(6, i).Value.ToString
            Cost_Price = DG_Temp.Item(7, i).Value.ToString
            Category = DG_Temp.Item(8, i).Value.ToString
            TYPE = DG_Temp.Item(10, i).Value.ToString
            ' These form-level fields are assigned for every row, so each insert writes these
            ' fixed values for package, sessions, display flag and the link and account columns,
            ' whatever they held before.
            Predefined_Package = "0"
            Number_Of_Sessions = "0"
            Bundle = "0"
            Invoice_Display_Flag = "1"

            Service_Cost_Price = "0"
            Link_Account = "0"
            Service_A_ID = "0"
            Account_Action = ""
            Link_Stock = "0"
            Service_Barcode = ""
            Action_Amount = "0"

            ' Price fills both Original_Unit_Price and Price, so both columns hold the quotation's
            ' unit price. Warehouse comes from the current CB_Warehouse selection and O_ID and
            ' O_Date from the open order, not from the quotation.
            sql = " Insert into Order_Buffer (Warehouse,O_ID,O_Date,Item_ID,description,Original_Unit_Price,Price,Cost_Price,qty,Total_Price,Item_Discount,Final_Price,Category,Counter,Type,Predefined_Package,Number_Of_Sessions, Invoice_Display_Flag,Link_Account,AC_ID,Account_Action,Link_Stock,Barcode,Action_Amount)  values (@Warehouse,@O_ID,@O_Date,@Item_ID,@Description,@Price,@Price,@Cost_Price,@Qty,@Total_Price,
                    @Item_Discount,@Final_Price,@Category,@Counter,@Type ,@Predefined_Package,@Number_Of_Sessions,  @Invoice_Display_Flag,@Link_Account,@AC_ID,@Account_Action,@Link_Stock,@Barcode,@Action_Amount)"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
            cmd.Parameters.AddWithValue("@O_ID", If(O_ID, ""))
            cmd.Parameters.AddWithValue("@O_Date", If(Entry_date, ""))
            cmd.Parameters.AddWithValue("@Item_ID", D_ID)
            cmd.Parameters.AddWithValue("@Description", Description)
            cmd.Parameters.AddWithValue("@Price", Price)
            cmd.Parameters.AddWithValue("@Cost_Price", Cost_Price)
            cmd.Parameters.AddWithValue("@Qty", T_Item_Qty.Text)
            cmd.Parameters.AddWithValue("@Total_Price", Total_Price)
            cmd.Parameters.AddWithValue("@Item_Discount", Item_Discount)
            cmd.Parameters.AddWithValue("@Final_Price", Final_Price)
            cmd.Parameters.AddWithValue("@Category", Category)
            cmd.Parameters.AddWithValue("@Counter", If(Counter, ""))
            cmd.Parameters.AddWithValue("@Type", TYPE)
            cmd.Parameters.AddWithValue("@Predefined_Package", Predefined_Package)
            cmd.Parameters.AddWithValue("@Number_Of_Sessions", Number_Of_Sessions)
            cmd.Parameters.AddWithValue("@Invoice_Display_Flag", Invoice_Display_Flag)
            cmd.Parameters.AddWithValue("@Link_Account", Link_Account)
            cmd.Parameters.AddWithValue("@AC_ID", Service_A_ID)
            cmd.Parameters.AddWithValue("@Account_Action", Account_Action)
            cmd.Parameters.AddWithValue("@Link_Stock", Link_Stock)
            cmd.Parameters.AddWithValue("@Barcode", Service_Barcode)
            cmd.Parameters.AddWithValue("@Action_Amount", Action_Amount)
            ' Each insert and the stock update after it open and close con on their own, with no
            ' shared transaction, so when a later row fails, rows already inserted and stock
            ' already reduced stay in place.
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            ' Stock is reduced as each line is buffered: a line with Qty 3 on item 42 lowers
            ' Stock.qty for ID 42 by 3. CDec throws on quantity text that is not a number, which
            ' ends the loop after that row's insert has already run.
            sql = " Update Stock set qty= qty - @Qty where ID = @D_ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Qty", CDec(T_Item_Qty.Text))
            cmd.Parameters.AddWithValue("@D_ID", D_ID)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            i += 1
        Loop

        ' Reload and submit run once after all rows. Both handlers get Nothing for sender and
        ' e, so they must not use them.
        Load_Order_Buffer()
        B_Submit_Order_Click(Nothing, Nothing)
    End Sub

    Sub Load_Grid_H()
        ' Loads the header tiles from RT_HEADER in row order; the sizing below widens the first
        ' seven columns to 120 pixels and hides the eighth.
        sql = " SELECT * FROM RT_HEADER RT order by row "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)

        con.Close()
        DG_FAST_HEADER.DataSource = dt

        DG_FAST_HEADER.Columns(0).Width = 120
        DG_FAST_HEADER.Columns(1).Width = 120
        DG_FAST_HEADER.Columns(2).Width = 120
        DG_FAST_HEADER.Columns(3).Width = 120
        DG_FAST_HEADER.Columns(4).Width = 120
        DG_FAST_HEADER.Columns(5).Width = 120
        DG_FAST_HEADER.Columns(6).Width = 120
        DG_FAST_HEADER.Columns(7).Visible = False

        ' The cell font size comes from the Grid Cell Font setting. A missing key returns Nothing,
        ' which VB compares equal to "", so the font is left unchanged in that case too. The bold
        ' branch converts with CInt, which rounds, while the regular branch keeps fractions with
        ' CSng: a setting of 10.5 gives 10 pt bold but 10.5 pt regular.
        If Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Font") <> "" Then
            If Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Bold") = "True" Then
                DG_FAST_HEADER.RowTemplate.DefaultCellStyle.Font = New Font("Microsoft Sans Serif", CInt(Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Font")), FontStyle.Bold)
            Else
                DG_FAST_HEADER.RowTemplate.DefaultCellStyle.Font = New Font("Microsoft Sans Serif", CSng(Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Font")))
            End If
        End If
        ' Only the first three header rows are styled. With fewer rows, Rows(i) throws and the
        ' empty Catch ends the loop quietly, leaving the rows already styled as they are.
        Try
            Dim i As Short
            For i = 0 To 2
                DG_FAST_HEADER.Rows(i).DefaultCellStyle.BackColor = Color.White
                DG_FAST_HEADER.Rows(i).Height = 50
                DG_FAST_HEADER.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                DG_FAST_HEADER.Rows(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            Next
        Catch
        End Try
    End Sub

    Sub Check_Appointment_Details()
        ' Runs only for a real appointment: A_ID must be neither empty nor "0", and Receiver_Appt
        ' must be "One" or "Many". A Nothing A_ID compares equal to "" in VB and is rejected.
        ' Otherwise nothing happens and the form stays open. VB's And evaluates every operand,
        ' which does no harm here because each operand is a string comparison.
        If A_ID <> "" And A_ID <> "0" And (Receiver_Appt = "One" Or Receiver_Appt = "Many") Then
            If Receiver_Appt = "One" Then
                ' "One" takes only the services booked under appointment A_ID. Column 2 is the
                ' literal '1' and column 3 repeats SD.Price, so each service becomes one unit
                ' whose total equals its price.
                sql = "Select SD.Description,SD.Price,'1',SD.Price,SD.ID,
                    sd.Category,AD.Therapist_ID,Ad.Room_Id,sd.VAT_Percentage
                    from Setup_Description SD,Appointment_Details AD where SD.id=AD.Service_Id and AD.Delete_Flag='0' and Ad.A_ID =@A_ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@A_ID", A_ID)
                adp = New SqlDataAdapter(cmd)
                Dim dt As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
                con.Close()
                DG_Temp.DataSource = dt
            ElseIf Receiver_Appt = "Many" Then
                ' "Many" takes every live appointment service of client C_ID on App_Date, whatever
                ' its appointment ID, so one order collects all of that client's services for the
                ' day.
                sql = "Select SD.Description,SD.Price,'1',SD.Price,SD.ID,sd.Category,
                AD.Therapist_ID,Ad.Room_Id,sd.VAT_Percentage
                from Setup_Description SD,Appointment_Details AD 
                where SD.id=AD.Service_Id and AD.Delete_Flag='0'
                and ad.App_Date =@App_Date and C_ID=@C_ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@App_Date", If(App_Date, ""))
                cmd.Parameters.AddWithValue("@C_ID", If(C_ID, ""))
                adp = New SqlDataAdapter(cmd)
                Dim dt As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
                con.Close()
                DG_Temp.DataSource = dt
            End If

            ' Uses the same RowCount - 1 bound as the quotation copy. Room_Id (column 7) is
            ' selected but not read: the room written for every row comes from the form's Room_ID
            ' field, while the therapist comes from each row.
            Dim i As Int32 = 0
            Do While i < DG_Temp.RowCount - 1
                Description = DG_Temp.Item(0, i).Value.ToString
                Price = DG_Temp.Item(1, i).Value.ToString
                Qty = DG_Temp.Item(2, i).Value.ToString
                Total_Price = DG_Temp.Item(3, i).Value.ToString
                Service_ID = DG_Temp.Item(4, i).Value.ToString
                Category = DG_Temp.Item(5, i).Value.ToString
                Therapist_Id = DG_Temp.Item(6, i).Value.ToString
                VAT_Percentage = DG_Temp.Item(8, i).Value.ToString
                Predefined_Package = "0"
                Number_Of_Sessions = "0"
                Bundle = "0"
                Invoice_Display_Flag = "1"

                Service_Cost_Price = "0"
                Link_Account = "0"
                Service_A_ID = "0"
                Account_Action = ""
                Link_Stock = "0"
                Service_Barcode = ""
                Action_Amount = "0"

                ' Service lines are inserted with Cost_Price and Item_Discount fixed at '0',
                ' Final_Price equal to Total_Price and TYPE fixed to 'SERVICE', with
                ' VAT_Percentage copied from the service setup. For a service priced 50 the row
                ' gets Price 50, Qty 1, Total 50 and Final 50. Unlike the quotation copy, no stock
                ' quantity is changed.
                sql = " Insert into Order_Buffer (VAT_Percentage,Warehouse,O_ID,O_Date,Item_ID,description,Cost_Price,Original_Unit_Price,Price,qty,Total_Price,Item_Discount,Final_Price,Category,Room_ID,Therapist_ID,Counter,TYPE,Predefined_Package,Number_Of_Sessions, Invoice_Display_Flag,Link_Account,AC_ID,Account_Action,Link_Stock,Barcode,Action_Amount)  values (@VAT_Percentage,@Warehouse,@O_ID,@O_Date,@Item_ID,@Description,'0',@Price,@Price,@Qty,@Total_Price,'0',
             @Total_Price,@Category,@Room_ID,@Therapist_ID,@Counter,
                'SERVICE',@Predefined_Package,@Number_Of_Sessions,  @Invoice_Display_Flag,@Link_Account,@AC_ID,@Account_Action,@Link_Stock,@Barcode,@Action_Amount)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@VAT_Percentage", VAT_Percentage)
                cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                cmd.Parameters.AddWithValue("@O_ID", If(O_ID, ""))
                cmd.Parameters.AddWithValue("@O_Date", If(Entry_date, ""))
                cmd.Parameters.AddWithValue("@Item_ID", Service_ID)
                cmd.Parameters.AddWithValue("@Description", Description)
                cmd.Parameters.AddWithValue("@Price", Price)
                cmd.Parameters.AddWithValue("@Qty", Qty)
                cmd.Parameters.AddWithValue("@Total_Price", Total_Price)
                cmd.Parameters.AddWithValue("@Category", Category)
                cmd.Parameters.AddWithValue("@Room_ID", If(Room_ID, ""))
                cmd.Parameters.AddWithValue("@Therapist_ID", Therapist_Id)
                cmd.Parameters.AddWithValue("@Counter", If(Counter, ""))
                cmd.Parameters.AddWithValue("@Predefined_Package", Predefined_Package)
                cmd.Parameters.AddWithValue("@Number_Of_Sessions", Number_Of_Sessions)
                cmd.Parameters.AddWithValue("@Invoice_Display_Flag", Invoice_Display_Flag)
                cmd.Parameters.AddWithValue("@Link_Account", Link_Account)
                cmd.Parameters.AddWithValue("@AC_ID", Service_A_ID)
                cmd.Parameters.AddWithValue("@Account_Action", Account_Action)
                cmd.Parameters.AddWithValue("@Link_Stock", Link_Stock)
                cmd.Parameters.AddWithValue("@Barcode", Service_Barcode)
                cmd.Parameters.AddWithValue("@Action_Amount", Action_Amount)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                i += 1
            Loop
            ' As in the quotation copy, the buffer is reloaded and submitted once after all rows,
            ' and then the form closes.
            Load_Order_Buffer()
            B_Submit_Order_Click(Nothing, Nothing)
            Close()
        End If
    End Sub

    Sub Load_Grid_Main()
        ' Images placed in DG_Menu cells by an earlier call came from Image.FromFile, which keeps
        ' the source file open until the image is disposed, so they are disposed before the
        ' columns are cleared and the grid is rebuilt. The new-row placeholder is skipped.
        For Each r As DataGridViewRow In DG_Menu.Rows
            If Not r.IsNewRow Then
                For Each c As DataGridViewCell In r.Cells
                    If TypeOf c.Value Is System.Drawing.Image Then CType(c.Value, System.Drawing.Image).Dispose()
                Next
            End If
        Next
        DG_Menu.Columns.Clear()
        Try
            If Col1 = "Image" Then DG_Menu.Columns.RemoveAt(0)
        Catch
        End Try

        Try
            If Col2 = "Image" Then DG_Menu.Columns.RemoveAt(1)
        Catch
        End Try
        Try
            If Col3 = "Image" Then DG_Menu.Columns.RemoveAt(2)
        Catch
        End Try

        Try
            If Col4 = "Image" Then DG_Menu.Columns.RemoveAt(3)
        Catch
        End Try

        Try
            If Col5 = "Image" Then DG_Menu.Columns.RemoveAt(4)
        Catch
        End Try

        Try
            If Col6 = "Image" Then DG_Menu.Columns.RemoveAt(5)
        Catch
        End Try

        Dim s As Integer
        ' Picks the tile page from the header position: s = Header + 7 * (Header_Row - 1), so
        ' Header 3 on Header_Row 2 gives 3 + 7 = 10. CInt throws if either field is not numeric. s
        ' is then written into the DA_FAST_SALES type filter below.
        s = CInt(Header) + (7 * (CInt(Header_Row) - 1))
        sql = "Select Col1,Col2,Col3,Col4,Col5,Col6 From Setup_Services_Columns"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt_col_type As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_col_type)
        con.Close()
        ' Only the first row of Setup_Services_Columns is used. When the table is empty, all six
        ' ColN default to "Text", so the page shows text tiles only.
        If dt_col_type.Rows.Count > 0 Then
            Col1 = dt_col_type.Rows(0).ItemArray(0).ToString()
            Col2 = dt_col_type.Rows(0).ItemArray(1).ToString()
            Col3 = dt_col_type.Rows(0).ItemArray(2).ToString()
            Col4 = dt_col_type.Rows(0).ItemArray(3).ToString()
            Col5 = dt_col_type.Rows(0).ItemArray(4).ToString()
            Col6 = dt_col_type.Rows(0).ItemArray(5).ToString()
        Else
            Col1 = "Text"
            Col2 = "Text"
            Col3 = "Text"
            Col4 = "Text"
            Col5 = "Text"
            Col6 = "Text"
        End If

        ' Each DA_FAST_SALES row names six setup_description IDs (c1 to c6), and the table is
        ' joined six times so one grid row carries six tiles. Result columns: 0-5 descriptions,
        ' 6-17 fore/back colour pairs (tile k uses 6+2k and 7+2k), and 18-29
        ' Image_Flag/Image_Location pairs (tile k's location at 19+2k). These are inner joins, so
        ' a row whose IDs are not all found in setup_description is left out.
        sql = " SELECT SD1.Description,SD2.Description,SD3.Description,SD4.Description,
        SD5.Description,SD6.Description,
        sd1.fore_Color,Sd1.Back_color,sd2.fore_Color,Sd2.Back_color,sd3.fore_Color,Sd3.Back_color,
        sd4.fore_Color,
        Sd4.Back_color,sd5.fore_Color,Sd5.Back_color,sd6.fore_Color,Sd6.Back_color,
        sd1.Image_Flag,Sd1.Image_Location, sd2.Image_Flag,Sd2.Image_Location,
        sd3.Image_Flag,Sd3.Image_Location,
        sd4.Image_Flag,Sd4.Image_Location, sd5.Image_Flag,Sd5.Image_Location, 
        sd6.Image_Flag,Sd6.Image_Location     
        FROM DA_FAST_SALES DA, setup_description SD1, setup_description SD2, setup_description SD3, 
        setup_description SD4, setup_description SD5, setup_description SD6
        where type='" & s & "' and sd1.id=c1 and sd2.id=c2 and sd3.id=c3 
        and sd4.id=c4 and sd5.id=c5 and sd6.id=c6  order by row asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Menu.DataSource = dt

        If Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Font") <> "" Then
            If Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Bold") = "True" Then
                DG_Menu.RowTemplate.DefaultCellStyle.Font = New Font("Microsoft Sans Serif", CInt(Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Font")), FontStyle.Bold)
            Else
                DG_Menu.RowTemplate.DefaultCellStyle.Font = New Font("Microsoft Sans Serif", CSng(Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Font")))
            End If
        End If

        ' A column configured as Image is replaced by a DataGridViewImageColumn at the same index.
        ' The new column has no DataPropertyName, so the description for that position is not
        ' shown, and its cells stay empty until the loop below loads pictures from the
        ' Image_Location columns.
        If Col1 = "Image" Then
            DG_Menu.Columns.RemoveAt(0)
            DG_Menu.Columns.Insert(0, New DataGridViewImageColumn)
        End If

        If Col2 = "Image" Then
            DG_Menu.Columns.RemoveAt(1)
            DG_Menu.Columns.Insert(1, New DataGridViewImageColumn)
        End If
        If Col3 = "Image" Then
            DG_Menu.Columns.RemoveAt(2)
            DG_Menu.Columns.Insert(2, New DataGridViewImageColumn)
        End If

        If Col4 = "Image" Then
            DG_Menu.Columns.RemoveAt(3)
            DG_Menu.Columns.Insert(3, New DataGridViewImageColumn)
        End If

        If Col5 = "Image" Then
            DG_Menu.Columns.RemoveAt(4)
            DG_Menu.Columns.Insert(4, New DataGridViewImageColumn)
        End If

        If Col6 = "Image" Then
            DG_Menu.Columns.RemoveAt(5)
            DG_Menu.Columns.Insert(5, New DataGridViewImageColumn)
        End If

        ' All six tile columns take the same Grid Cell Width setting, so the order of these
        ' assignments has no effect.
        DG_Menu.Columns(0).Width = CInt(Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Width"))
        DG_Menu.Columns(1).Width = CInt(Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Width"))
        DG_Menu.Columns(2).Width = CInt(Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Width"))
        DG_Menu.Columns(4).Width = CInt(Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Width"))
        DG_Menu.Columns(5).Width = CInt(Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Width"))
        DG_Menu.Columns(3).Width = CInt(Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Width"))

        ' The scroll buttons sit 5 pixels right of the configured grid width, at fixed heights:
        ' with Grid Width 600 they land at x 605, y 177 and y 255.
        BP_Scroll_Up.Location = New Point(CInt(Configuration.ConfigurationManager.AppSettings.Get("Grid Width")) + 5, 177)
        BP_Scroll_Down.Location = New Point(CInt(Configuration.ConfigurationManager.AppSettings.Get("Grid Width")) + 5, 255)

        ' Columns 6 to 29 stay in the grid as data for colours and image paths but are hidden, so
        ' only the six tiles show.
        DG_Menu.Columns(6).Visible = False
        DG_Menu.Columns(7).Visible = False
        DG_Menu.Columns(8).Visible = False
        DG_Menu.Columns(9).Visible = False
        DG_Menu.Columns(10).Visible = False
        DG_Menu.Columns(11).Visible = False
        DG_Menu.Columns(12).Visible = False
        DG_Menu.Columns(13).Visible = False
        DG_Menu.Columns(14).Visible = False
        DG_Menu.Columns(15).Visible = False
        DG_Menu.Columns(16).Visible = False
        DG_Menu.Columns(17).Visible = False
        DG_Menu.Columns(18).Visible = False
        DG_Menu.Columns(19).Visible = False
        DG_Menu.Columns(20).Visible = False
        DG_Menu.Columns(21).Visible = False
        DG_Menu.Columns(22).Visible = False
        DG_Menu.Columns(23).Visible = False
        DG_Menu.Columns(24).Visible = False
        DG_Menu.Columns(25).Visible = False
        DG_Menu.Columns(26).Visible = False
        DG_Menu.Columns(27).Visible = False
        DG_Menu.Columns(28).Visible = False
        DG_Menu.Columns(29).Visible = False


        ' Clears the selection of the first cell, where a page has one.
        If DG_Menu.SelectedCells.Count > 0 Then DG_Menu.SelectedCells(0).Selected = False
        ' Styles the first ten rows. Text tiles take colours by passing the stored colour text to
        ' fn_Get_Color.Get_Color; image tiles load the file named by the trimmed Image_Location
        ' and stretch it to fit the cell. For tile index 2 that means colours from columns 10 and
        ' 11, or the image path from column 23. One Try wraps the whole loop, so fewer than ten
        ' rows, a null value or a missing file stops styling at that point and leaves the
        ' remaining rows as bound.
        Try
            Dim i As Short
            For i = 0 To 9
                DG_Menu.Rows(i).Height = CInt(Configuration.ConfigurationManager.AppSettings.Get("Grid Cell Height"))
                If Col1 <> "Image" Then
                    DG_Menu.Item(0, i).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(6, i).Value.ToString)
                    DG_Menu.Item(0, i).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(7, i).Value.ToString)
                Else
                    DG_Menu.Rows(i).Cells(0).Value = System.Drawing.Image.FromFile(DG_Menu.Item(19, i).Value.ToString.Trim)
                    CType(DG_Menu.Columns(0), DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Stretch
                End If

                If Col2 <> "Image" Then
                    DG_Menu.Item(1, i).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(8, i).Value.ToString)
                    DG_Menu.Item(1, i).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(9, i).Value.ToString)
                Else
                    DG_Menu.Rows(i).Cells(1).Value = System.Drawing.Image.FromFile(DG_Menu.Item(21, i).Value.ToString.Trim)
                    CType(DG_Menu.Columns(1), DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Stretch
                End If

                If Col3 <> "Image" Then
                    DG_Menu.Item(2, i).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(10, i).Value.ToString)
                    DG_Menu.Item(2, i).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(11, i).Value.ToString)
                Else
                    DG_Menu.Rows(i).Cells(2).Value = System.Drawing.Image.FromFile(DG_Menu.Item(23, i).Value.ToString.Trim)
                    CType(DG_Menu.Columns(2), DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Stretch
                End If

                If Col4 <> "Image" Then
                    DG_Menu.Item(3, i).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(12, i).Value.ToString)
                    DG_Menu.Item(3, i).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(13, i).Value.ToString)
                Else
                    DG_Menu.Rows(i).Cells(3).Value = System.Drawing.Image.FromFile(DG_Menu.Item(25, i).Value.ToString.Trim)
                    CType(DG_Menu.Columns(3), DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Stretch
                End If

                If Col5 <> "Image" Then
                    DG_Menu.Item(4, i).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(14, i).Value.ToString)
                    DG_Menu.Item(4, i).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(15, i).Value.ToString)
                Else
                    DG_Menu.Rows(i).Cells(4).Value = System.Drawing.Image.FromFile(DG_Menu.Item(27, i).Value.ToString.Trim)
                    CType(DG_Menu.Columns(4), DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Stretch
                End If

                If Col6 <> "Image" Then
                    DG_Menu.Item(5, i).Style.ForeColor = fn_Get_Color.Get_Color(DG_Menu.Item(16, i).Value.ToString)
                    DG_Menu.Item(5, i).Style.BackColor = fn_Get_Color.Get_Color(DG_Menu.Item(17, i).Value.ToString)
                Else
                    DG_Menu.Rows(i).Cells(5).Value = System.Drawing.Image.FromFile(DG_Menu.Item(29, i).Value.ToString.Trim)
                    CType(DG_Menu.Columns(5), DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Stretch
                End If

            Next
        Catch
        End Try
        ' The grid size is applied last, from Grid Width and Grid Height; Grid Width is the same
        ' setting that placed the scroll buttons.
        DG_Menu.Width = CInt(Configuration.ConfigurationManager.AppSettings.Get("Grid Width"))
        DG_Menu.Height = CInt(Configuration.ConfigurationManager.AppSettings.Get("Grid Height"))

    End Sub

    Private Sub DG_Menu_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Menu.CellClick
        ' The checks run in order, and the first one that fails shows its message and stops. A
        ' client is always required. Room and therapist are required only when the Appointment
        ' setting is "True", and in that case both the combo text and the stored Room_ID or
        ' Therapist_Id must be non-empty.
        If C_ID = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Client Selection is Mandatory")
        ElseIf CB_Room.Text = "" And Configuration.ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
            Cls_Other_Functions.LocalizedMsgBox("Room Selection is Mandatory")
        ElseIf CB_Therapist.Text = "" And Configuration.ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
            Cls_Other_Functions.LocalizedMsgBox("Therapist Selection is Mandatory")
        ElseIf Room_ID = "" And Configuration.ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
            Cls_Other_Functions.LocalizedMsgBox("Room Selection is Mandatory")
        ElseIf Therapist_Id = "" And Configuration.ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
            Cls_Other_Functions.LocalizedMsgBox("Therapist Selection is Mandatory")
        Else
            ' A click that passes every check adds the tile through Order_Grid, except a click on
            ' row index 10 (RowIndex + 1 = 11), which is ignored. Rows 0 to 9, the rows styled in
            ' Load_Grid_Main, respond.
            If DG_Menu.CurrentCell.RowIndex + 1 <> 11 Then Order_Grid()
        End If
    End Sub
End Class
