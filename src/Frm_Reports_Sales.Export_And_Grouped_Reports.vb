' Loads sales reports into the DG grid for the dates picked in DTP_From and DTP_TO, and writes the
' invoice-line view to a CSV file. Each load handler rebuilds the shared sql, cmd and adp fields
' and binds a new DataTable to DG. It then sums one grid column into T_CASH and sets which summary
' controls and the print button are visible. Most grouped views add the matching returns with
' UNION ALL and negate their amounts, so a total over the grid is net of returns. B_Export_Click
' reads whatever DG currently holds, so B_Load_Export_Click must run first for the rows to match
' the CSV header, and typing in CB_Supplier refreshes S_ID, which the sales-aging report uses as a
' supplier filter.
Imports System.Configuration
Imports System.IO

Partial Public Class Frm_Reports_Sales
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Shows sales and returns grouped by item description, type and employee, and totals the
    ''' after-discount column into T_CASH.
    ''' </summary>
    Private Sub B_Employee2_Click(sender As Object, e As EventArgs) Handles B_Employee2.Click

        Receiver = "Sales Groups"

        ' Discount is a percentage of each line, so a line with Final_PRICE 200 on an order with
        ' discount 10 gives 200 - 200*0.01*10 = 180.
        sql = " select OD.DESCRIPTION,sum(od.qty) as [QTY],sum(Od.Final_PRICE) AS [TOTAL PRICE], 
                round(SUM((od.Final_PRICE - (od.Final_PRICE * 0.01* o.discount))),2) as [TOTAL AFTER DISCOUNT],TYPE,OD.Employee 
                from Order_Main O, Order_Details OD where   OD.O_Date=o.O_Date  and od.delete_flag ='0'  and od.O_ID=o.O_ID 
            and o.delete_flag='0'  and Od.O_Date between @From and @To 
            "

        If T_Description.Text <> "" Then
            ' The same optional filter is appended to the returns half further down, so both
            ' halves match on the same description text.
            sql += " and od.description like '%' + @Description + '%' "
        End If

        ' Returns appear with the literal type 'RETURN', and only their after-discount total is
        ' negated. QTY and TOTAL PRICE stay positive, so only column 3 nets out when summed.
        sql += "  group by  Type,OD.DESCRIPTION, od.Employee 
             Union all Select SD.DESCRIPTION,sum(sd.qty),sum(sd.Final_PRICE),
                     round(SUM((sd.final_price -(sd.final_price *sc.discount *0.01))),2) *(-1),'RETURN',sD.Employee 
                     from Order_return_details sd,Order_return SC where  sc.return_number=sd.return_number 
                     and sd.delete_flag='0'
                     and SC.Entry_Date between @From and @To  "

        If T_Description.Text <> "" Then
            sql += " and sd.description like '%' + @Description + '%' "
        End If

        sql += " group by sd.description , sd.Employee"

        cmd = New SqlClient.SqlCommand(sql, con)
        ' The picker text gets a time of day appended, so the range covers whole days from
        ' midnight on the first day to 11:59:59 PM on the last.
        cmd.Parameters.AddWithValue("@From", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To", DTP_TO.Text & " 11:59:59 PM")
        ' @Description is always added; when neither filter was appended, the query does not
        ' reference it.
        cmd.Parameters.AddWithValue("@Description", T_Description.Text)

        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim dt As New DataTable

        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        DG.DataSource = dt

        ' Sums column 3 (TOTAL AFTER DISCOUNT) row by row. With an empty result, DG.Item(3, 0)
        ' throws, and the empty catch leaves T_CASH at "0".
        Try
            T_CASH.Text = "0"
            T_Discounted_Amounts.Text = "0"
            Dim c As Int16 = 0
            Do
                ' The running total is kept as text and reparsed each pass. For example, "0" plus
                ' 150.5 stores "150.5", then adding -30 from a return row stores "120.5".
                T_CASH.Text = CDbl(T_CASH.Text) + CDbl(DG.Item(3, c).Value.ToString())
                c += 1
            Loop Until c = DG.Rows.Count
        Catch ex As Exception

        End Try
        ' Applies the Visual Basic "Standard" named numeric format to the accumulated total.
        T_CASH.Text = Format(T_CASH.Text, "Standard")
        T_Discounted_Amounts.Visible = False
        L_Discount.Visible = False
        ' This is the only view in the file that shows B_Print; every other load handler hides it.
        B_Print.Visible = True

    End Sub

    ''' <summary>
    ''' Loads one grid row per sold invoice line in the date range, in the column layout that
    ''' B_Export_Click writes to CSV.
    ''' </summary>
    Private Sub B_Load_Export_Click(sender As Object, e As EventArgs) Handles B_Load_Export.Click
        sql = " select  C.Name,o.I_ID as [Invoice/Return#],O.O_Date as [Date], Subtotal, 
            Discount,o.Total,'Invoice' as [INV/RETURN],o.Counter,o.Modified_By as [Employee],O.Remarks  
            from Order_Main O,Clients C 
            where   C.ID=O.C_ID 
        and O.O_Date between @From and @To "

        ' The ten columns here, in order, are the ten columns B_Export_Click writes under its
        ' header. Subtotal is the constant '0', and rows whose invoice number is '0' are left out.
        sql = "Select  o.I_ID As [Invoice#],O.O_Date As [Date],C.Name,Od.Barcode,
                od.Description, od.Final_Price,'0' as [Subtotal],
        od.Vat_Percentage as [VAT%], o.Total, o.Payment_Method
        From Order_Main O, Order_Details OD, Clients C
        Where  C.ID=O.C_ID And OD.O_Date = O.O_Date
        And O.O_ID = OD.O_ID   
		And Od.O_Date between @From and @To
        And od.delete_Flag='0' and O.I_ID <>'0' "

        ' Sorting by invoice number keeps all lines of one invoice next to each other in the grid
        ' and in the exported file.
        sql += "order by I_ID asc"

        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To", DTP_TO.Text & " 11:59:59 PM")

        adp = New SqlClient.SqlDataAdapter(cmd)
        ' The adapter wraps this same cmd object, so the 360-second timeout also applies to Fill.
        cmd.CommandTimeout = 360
        cmd.CommandTimeout = 360
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        ' Clears the grid's default selection of the first row.
        DG.Rows(0).Selected = False

    End Sub

    Private Sub B_Export_Click(sender As Object, e As EventArgs) Handles B_Export.Click
        ' The configured folder is created when it is missing.
        Dim OutputPath As String = ConfigurationManager.AppSettings.Get("Export_CSV_Directory")
        If System.IO.Directory.Exists(OutputPath) = False Then
            System.IO.Directory.CreateDirectory(OutputPath)
        End If
        Dim Created_Time As String = Now
        Dim convertedTime As String
        ' Now is first held as text in the current culture, then parsed back with CDate to build
        ' the fixed-pattern timestamp.
        convertedTime = Now
        ' "HH" is the 24-hour clock, so 2:05:09 PM gives "140509" and 2:05:09 AM gives "020509"
        ' for the time part.
        convertedTime = CDate(convertedTime).ToString("ddMMyyyyHHmmss")

        ' No separator is inserted, so the configured folder must end with a path separator. The
        ' file name is then SALES_REPORT_ followed by the 14-digit timestamp and .csv.
        Dim Export_File As String = OutputPath + "SALES_REPORT_" & convertedTime & ".csv"

        Try
            ' File.Delete does not throw for a missing file. The empty catch ignores other
            ' failures such as a locked file, and a file of the same name only exists if one was
            ' created within the same second.
            File.Delete(Export_File)
        Catch
        End Try

        Dim fs As StreamWriter = Nothing
        Try
            Dim a As String = ""
            ' AppendText creates the file when it is missing, so the Exists check that follows
            ' passes once this line succeeds.
            fs = File.AppendText(Export_File)
            If (File.Exists(Export_File)) Then
                ' Header order must match the column order of the B_Load_Export_Click query.
                ' Values are written as their raw text, in double quotes when they contain a comma.
                fs.Write("Invoice#,Date,Client,Barcode,Description,Price,Subtotal,VAT_AMOUNT,Total Invoice,Payment Method")
                fs.Write(Environment.NewLine)

                Dim Last_Row As String = DG.RowCount - 1
                Dim i As Integer = 0
                ' Writes grid rows from index 0 up to RowCount - 2, so the final grid row is not
                ' written. With RowCount 5, rows 0 to 3 are exported.
                Do
                    fs.Write(CsvField(DG.Item(0, i).Value.ToString()) & ",")
                    fs.Write(CsvField(DG.Item(1, i).Value.ToString()) & ",")
                    fs.Write(CsvField(DG.Item(2, i).Value.ToString()) & ",")
                    fs.Write(CsvField(DG.Item(3, i).Value.ToString()) & ",")
                    fs.Write(CsvField(DG.Item(4, i).Value.ToString()) & ",")
                    fs.Write(CsvField(DG.Item(5, i).Value.ToString()) & ",")
                    fs.Write(CsvField(DG.Item(6, i).Value.ToString()) & ",")
                    fs.Write(CsvField(DG.Item(7, i).Value.ToString()) & ",")
                    fs.Write(CsvField(DG.Item(8, i).Value.ToString()) & ",")
                    fs.Write(CsvField(DG.Item(9, i).Value.ToString()))
                    fs.Write(Environment.NewLine)

                    i += 1
                Loop Until i = DG.RowCount - 1
            End If
            ' The file is closed before the message box and the folder are shown, so all text is
            ' flushed to disk by then.
            fs.Close()
            Cls_Other_Functions.LocalizedMsgBox("Export Successfully Done.")
            ' Opens the export folder through the shell. Any failure in this block closes the file
            ' and is shown in a message box.
            Process.Start(ConfigurationManager.AppSettings.Get("Export_CSV_Directory"))
        Catch ex As Exception
            ' The writer is still Nothing when AppendText itself failed, so it is closed only when
            ' it was opened.
            If fs IsNot Nothing Then fs.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows quantity and after-discount totals per stock category, with returns subtracted as
    ''' separate negative rows.
    ''' </summary>
    Private Sub B_Load_Per_Category_Click(sender As Object, e As EventArgs) Handles B_Load_Per_Category.Click

        ' Each return is tied to its original sale through om.I_ID = SC.Invoice_Number and od.ID =
        ' sd.OD_ID. The category comes from the original line's stock item, and returns are dated
        ' by their own Entry_Date. In that half, SC is the return header and SR is the category
        ' table. A category with both sales and returns yields two rows. Count(O.ID) counts joined
        ' detail lines, so an order with three matching lines counts 3.
        sql = "select st.Category as Category,sum(od.qty) as [QTY], 
                round(SUM((od.Final_PRICE - (od.Final_PRICE * 0.01* o.discount))),2) as [TOTAL AFTER DISCOUNT]
                    ,Count(O.ID) as [Total# Sessions / Orders]
            from Order_Main O, Order_Details OD, Setup_Category SC , stock st
                where SC.ID=st.CT_ID and st.id=od.Item_ID and  OD.O_Date=o.O_Date  and od.O_ID=o.O_ID 
            and od.delete_flag ='0'  and o.delete_flag='0' and st.delete_flag='0'
			
			and Od.O_Date between @From and @To  
    group by st.Category  

 union all select st.category as Category,sum(sd.qty)*(-1) as [QTY],
           round(SUM((sd.Final_PRICE - (sd.Final_PRICE * 0.01* sc.discount))),2) *(-1) as [TOTAL AFTER DISCOUNT] 
            ,Count(om.ID) as [Total# Sessions / Orders]
            from  Order_return_details sd,Order_return SC, Setup_Category SR, Order_Main om , Order_Details od , stock st
                where od.O_Date=om.O_Date and om.I_ID=SC.Invoice_Number and od.ID=sd.OD_ID and 
          SR.ID=st.CT_ID  and st.id=od.Item_ID and sd.delete_flag='0'  and od.O_ID=om.O_ID 
           and sc.return_number = sd.return_number and od.delete_Flag='0' 
		   and sd.Entry_Date between @From and @To  group by st.Category "

        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim dt As New DataTable

        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        Try


            T_CASH.Text = "0"
            T_Discounted_Amounts.Text = "0"
            Dim c As Int16 = 0
            Do
                ' Column 1 is QTY, so T_CASH shows net units here. For example, 10 sold plus -2
                ' returned gives 8.
                T_CASH.Text = CDbl(T_CASH.Text) + CDbl(DG.Item(1, c).Value.ToString())

                c += 1
            Loop Until c = DG.Rows.Count
        Catch ex As Exception

        End Try
        T_Discounted_Amounts.Visible = False
        L_Discount.Visible = False
        B_Print.Visible = False
        T_CASH.Text = Format(T_CASH.Text, "Standard")

    End Sub

    ''' <summary>
    ''' Shows sales and returns per client name, with returns attributed to the client of the
    ''' original order.
    ''' </summary>
    Private Sub B_Group_By_Clients_Click(sender As Object, e As EventArgs) Handles B_Group_By_Clients.Click

        ' The returns half negates both QTY and the after-discount total, and counts return detail
        ' rows. Deleted clients are excluded from both halves.
        sql = " select Name as Client ,sum(od.qty) as [QTY], round(SUM((od.Final_PRICE - (od.Final_PRICE * 0.01* o.discount))),2) as [TOTAL AFTER DISCOUNT]
                    ,Count(O.ID) as [Total# Sessions]
            from Order_Main O, Order_Details OD, Clients C
                where o.C_ID=C.ID  and  OD.O_Date=o.O_Date  and od.O_ID=o.O_ID  and od.delete_flag ='0'  
				and o.delete_flag='0' and c.Delete_Flag='0'
				and Od.O_Date between @From and @To
				group by Name 

            union all select C.Name as Client,(sum(sd.qty)*(-1)) as [QTY],round(SUM((sd.Final_PRICE - (sd.Final_PRICE * 0.01* sc.discount))),2) *(-1)
                as [TOTAL AFTER DISCOUNT] 
            ,Count(SC.ID)
            from  Order_return_details sd,Order_return SC, Clients C, Order_Main om , Order_Details od
                where od.O_Date=om.O_Date and om.I_ID=SC.Invoice_Number and  Om.C_ID=C.ID and od.ID=sd.OD_ID
				and sd.delete_flag='0'  and od.O_ID=om.O_ID and sc.return_number = sd.return_number and od.delete_Flag='0'and C.Delete_Flag='0'
				and sd.Entry_Date between @From and @To  
				  group by c.name"

        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim dt As New DataTable

        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        Try


            T_CASH.Text = "0"
            T_Discounted_Amounts.Text = "0"
            Dim c As Int16 = 0
            Do
                ' Sums column 1 (QTY), so T_CASH shows net units across all clients.
                T_CASH.Text = CDbl(T_CASH.Text) + CDbl(DG.Item(1, c).Value.ToString())

                c += 1
            Loop Until c = DG.Rows.Count
        Catch ex As Exception

        End Try
        T_Discounted_Amounts.Visible = False
        L_Discount.Visible = False
        B_Print.Visible = False
        T_CASH.Text = Format(T_CASH.Text, "Standard")

    End Sub


    ''' <summary>
    ''' Shows sales and returns per supplier, found through each order line's stock item and its
    ''' S_ID.
    ''' </summary>
    Private Sub B_Group_By_Suppliers_Click(sender As Object, e As EventArgs) Handles B_Group_By_Suppliers.Click

        sql = " select Name as Supplier ,sum(od.qty) as [QTY],round(SUM((od.Final_PRICE - (od.Final_PRICE * 0.01* o.discount))),2) as [TOTAL AFTER DISCOUNT],
                    Count(O.ID) as [Total# Sessions]
            from Order_Main O, Order_Details OD, Suppliers S, Stock st
                where St.ID=od.Item_ID and  S.ID=St.S_ID  and  OD.O_Date=o.O_Date and od.O_ID=o.O_ID   and od.delete_flag ='0' and S.Delete_Flag='0' 
				and o.delete_flag='0' 
				and Od.O_Date between @From and @To
				group by Name
				

union all select Name as Supplier,sum(sd.qty)*(-1) as [QTY],
round(SUM((sd.Final_PRICE - (sd.Final_PRICE * 0.01* sc.discount))),2) *(-1)as [TOTAL AFTER DISCOUNT], 
            Count(SC.ID)
            from  Order_return_details sd,Order_return SC, suppliers s, Order_Main om , Order_Details od, stock st
                where od.O_Date=om.O_Date and od.O_ID=om.O_ID and od.ID=sd.OD_ID and om.I_ID=SC.Invoice_Number and  St.ID=od.Item_ID and  S.ID=St.S_ID 
				and sd.delete_flag='0'  and sc.return_number = sd.return_number and od.delete_Flag='0' and S.Delete_Flag='0' 
				and sd.Entry_Date between @From and @To  
				  group by name
			"

        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim dt As New DataTable

        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        Try


            T_CASH.Text = "0"
            T_Discounted_Amounts.Text = "0"
            Dim c As Int16 = 0
            Do
                ' Sums column 1 (QTY), so T_CASH shows net units across all suppliers.
                T_CASH.Text = CDbl(T_CASH.Text) + CDbl(DG.Item(1, c).Value.ToString())

                c += 1
            Loop Until c = DG.Rows.Count
        Catch ex As Exception

        End Try
        T_Discounted_Amounts.Visible = False
        L_Discount.Visible = False
        B_Print.Visible = False
        T_CASH.Text = Format(T_CASH.Text, "Standard")
    End Sub

    ''' <summary>
    ''' Shows units sold per category in the date range next to the category's current total stock
    ''' quantity.
    ''' </summary>
    Private Sub B_Load_Sales_And_Remaining_QTY_Click(sender As Object, e As EventArgs) Handles B_Load_Sales_And_Remaining_QTY.Click
        ' The correlated subquery sums every non-deleted stock row of the category without any
        ' date filter. Returns are not subtracted in this view.
        sql = "SELECT 
    st.Category AS Category,SUM(od.qty) AS [QTY SOLD],
    (SELECT SUM(st2.qty) FROM stock st2 WHERE st2.delete_flag = '0'  AND st2.Category = st.Category
        GROUP BY st2.Category) AS [TOTAL QTY IN STOCK]
FROM 
    Order_Main O,  Order_Details OD, Setup_Category SC,  stock st
WHERE 
    SC.ID = st.CT_ID  AND st.id = od.Item_ID AND OD.O_Date = O.O_Date  AND od.O_ID = O.O_ID AND od.delete_flag = '0'  
    AND o.delete_flag = '0'  AND st.delete_flag = '0'
	and Od.O_Date between @From and @To  
GROUP BY st.Category
 "

        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim dt As New DataTable

        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        Try


            T_CASH.Text = "0"
            T_Discounted_Amounts.Text = "0"
            Dim c As Int16 = 0
            Do
                ' Sums column 1 (QTY SOLD) across categories.
                T_CASH.Text = CDbl(T_CASH.Text) + CDbl(DG.Item(1, c).Value.ToString())

                c += 1
            Loop Until c = DG.Rows.Count
        Catch ex As Exception

        End Try
        T_Discounted_Amounts.Visible = False
        L_Discount.Visible = False
        B_Print.Visible = False
        T_CASH.Text = Format(T_CASH.Text, "Standard")
    End Sub

    ''' <summary>
    ''' Lists each sold stock line with the number of days between the item's stock entry and its
    ''' sale. Returns are listed as negative quantities, and each optional filter applies only when
    ''' its control has text.
    ''' </summary>
    Private Sub B_Load_Sales_Aging_Click(sender As Object, e As EventArgs) Handles B_Load_Sales_Aging.Click

        ' DateDiff(day, ...) counts calendar-day boundaries crossed. An item entered at 23:00 and
        ' sold at 01:00 the next day gives 1. The inner join on Setup_Therapists drops sales lines
        ' whose Therapist_Id has no matching row.
        sql = "select   C.Name, s.Barcode as [Barcode] , s.Description as [Description]
            ,S.Entry_Date as [Entry Date To Stock]
            ,O.O_Date as [Sale Date],
                DateDiff(day,Entry_Date,od.O_Date) AS [# DAYS],
                od.Qty as [QTY]
            ,S.Category as [Category]

                from Order_Main O, Order_Details OD, Stock S , Clients C, Setup_Therapists ST where  C.ID = O.C_ID  and ST.ID = OD.Therapist_Id 
                and  S.id = od.Item_id and  OD.O_Date=o.O_Date  and od.delete_flag ='0' 
                and Od.O_Date between @From and @To     
                 and o.delete_flag='0'  and od.Type='STOCK' and od.O_ID=o.O_ID "

        ' S_ID set to Nothing also skips this filter, because Nothing compares equal to "" in
        ' Visual Basic.
        If S_ID <> "" Then
            sql += " And S.S_ID=@S_ID "
        End If

        If CB_General4.Text <> "" Then
            sql += " and s.General4 = @General4  "
        End If

        If CB_General3.Text <> "" Then
            sql += " and s.General3 = @General3  "
        End If

        If T_Employee.Text <> "" Then
            sql += " and O.Modified_By like  N'%' + @Employee + N'%'  "
        End If
        If CB_Category.Text <> "" Then
            sql += " and S.CT_ID in(Select id from Setup_Category
            Where Item_Category =@Category and delete_Flag='0')  "
        End If

        If CB_Warehouse.Text <> "" Then
            sql += "   And  od.warehouse = @Warehouse "
        End If

        ' The therapist filter exists only in the sales half, since the returns half does not join
        ' Setup_Therapists.
        If CB_Therapist.Text <> "" Then
            sql += "  and ST.Therapist  = @Therapist  "
        End If

        If T_Description.Text <> "" Then
            sql += " and s.description like  N'%' + @Description + N'%'  "
        End If

        If CB_Source.Text <> "" Then
            sql += "  and O.Sales_Source = @Source  "
        End If

        ' In the returns half, the client comes from the return header's C_ID, while the employee,
        ' source and warehouse filters still test the original order and order line.
        sql += "Union all select  C.Name, s.Barcode  , sd.Description  ,
 s.Entry_Date , O.O_Date ,DateDiff(day,s.Entry_Date,od.O_Date) AS [# DAYS], sd.qty*(-1) , sd.Category

   from Order_return_details sd,Order_return SC, Order_Details OD , Stock S , Clients C, Order_Main O 
       where  C.ID = sc.C_ID and  OD.O_Date=o.O_Date and O.Delete_Flag='0'  and od.O_ID=o.O_ID
 and  S.id=od.Item_id And  OD.ID=sd.OD_ID And sc.return_number=sd.return_number And sd.delete_flag='0'
  And sd.entry_date between @From and @To   
  and od.Type='STOCK'  "

        If S_ID <> "" Then
            sql += " And S.S_ID=@S_ID "
        End If

        If CB_General4.Text <> "" Then
            sql += " and s.General4 = @General4  "
        End If

        If CB_General3.Text <> "" Then
            sql += " and s.General3 = @General3  "
        End If

        If T_Employee.Text <> "" Then
            sql += " and O.Modified_By like  N'%' + @Employee + N'%'  "
        End If
        If CB_Category.Text <> "" Then
            sql += " and S.CT_ID in(Select id from Setup_Category
            Where Item_Category =@Category and delete_Flag='0')  "
        End If

        If CB_Warehouse.Text <> "" Then
            sql += "   And  od.warehouse = @Warehouse "
        End If
        If T_Description.Text <> "" Then
            sql += " and s.description like  N'%' + @Description + N'%'  "
        End If

        If CB_Source.Text <> "" Then
            sql += "  and O.Sales_Source = @Source  "
        End If


        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To", DTP_TO.Text & " 11:59:59 PM")
        ' Every parameter is added whether or not its filter was appended. If(S_ID, "") passes an
        ' empty string when S_ID is Nothing.
        cmd.Parameters.AddWithValue("@S_ID", If(S_ID, ""))
        cmd.Parameters.AddWithValue("@General4", CB_General4.Text)
        cmd.Parameters.AddWithValue("@General3", CB_General3.Text)
        cmd.Parameters.AddWithValue("@Employee", T_Employee.Text)
        cmd.Parameters.AddWithValue("@Category", CB_Category.Text)
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text.ToString)
        cmd.Parameters.AddWithValue("@Therapist", CB_Therapist.Text)
        cmd.Parameters.AddWithValue("@Description", T_Description.Text)
        cmd.Parameters.AddWithValue("@Source", CB_Source.Text)

        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim dt As New DataTable

        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        Try

            T_CASH.Text = "0"
            T_Discounted_Amounts.Text = "0"
            Dim c As Int16 = 0
            Do
                ' Column 6 is QTY, so T_CASH shows net units after returns.
                T_CASH.Text = CDbl(T_CASH.Text) + CDbl(DG.Item(6, c).Value.ToString())
                c += 1
            Loop Until c = DG.Rows.Count
        Catch ex As Exception
        End Try

        T_Discounted_Amounts.Visible = False
        L_Discount.Visible = False
        B_Print.Visible = False
        T_CASH.Text = Format(T_CASH.Text, "Standard")
    End Sub

    Private Sub CB_General4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_General4.KeyPress
        ' Character code 39 is the apostrophe, so typing one into this combo box is swallowed.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False

        End If
    End Sub

    Private Sub CB_Supplier_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Supplier.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False

        End If
    End Sub

    Private Sub CB_Category_TextChanged(sender As Object, e As EventArgs) Handles CB_Category.TextChanged

    End Sub

    ''' <summary>
    ''' Looks up the supplier ID for the exact typed name on every text change and stores it in S_ID
    ''' for the sales-aging filter.
    ''' </summary>
    Private Sub CB_Supplier_TextChanged(sender As Object, e As EventArgs) Handles CB_Supplier.TextChanged
        Try
            sql = " select ID FROM Suppliers where delete_Flag='0' and name=@Supplier"


            cmd = New SqlClient.SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Supplier", CB_Supplier.Text)

            adp = New SqlClient.SqlDataAdapter(cmd)
            Dim dt As New DataTable

            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            ' Takes the first matching row. When no supplier matches, Rows(0) throws and the catch
            ' resets S_ID to "", so the aging report then ignores the supplier.
            S_ID = dt.Rows(0).ItemArray(0)

        Catch
            S_ID = ""
        End Try

    End Sub

End Class
