' Shows one client's line-level sales history in a grid: order lines, returns (negated) and,
' outside the stock-only view, vouchers, filtered by date range, description and optional stock
' attributes. Loading the form opens with the same search the search button runs, so C_ID must be
' set before the form loads. The search picks one of several UNION ALL queries by radio button and
' filter state, binds them through a shared parameter helper, then sums two grid columns into
' totals. While the description box is empty it also runs two count queries to show the number of
' orders minus returns.
Imports System.Data.SqlClient
Public Class Frm_Reports_Client_Details
    ''' <summary>
    ''' Holds the SQL text chosen by the search; every branch assigns it before the command is
    ''' built.
    ''' </summary>
    Dim sql As String
    ''' <summary>
    ''' Created once at load and reused, opened and closed around each query the search runs.
    ''' </summary>
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Client key matched against C_ID in every query; a Nothing value is sent as an empty string
    ''' by the parameter helper.
    ''' </summary>
    Public C_ID As String

    Private Sub Frm_Report_Client_Details_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Language and layout are applied before the first search fills the grid.
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        Call ControlCustomizer.LayoutConfigFromMain(Me)

        ' The connection has to exist before the search call below, because the search builds its
        ' commands on it.
        con = New SqlConnection
        ' Uses the first entry of the application settings as the connection string.
        con.ConnectionString = Configuration.ConfigurationManager.AppSettings.Get(0)
        ' Runs the search once with whatever defaults the filter controls hold, so the grid is
        ' filled as soon as the form opens.
        B_Search_Click(Nothing, Nothing)

        ' Optional stock fields are shown only when the setting text is exactly "True"; any other
        ' value, or a missing key, hides them.
        If Configuration.ConfigurationManager.AppSettings.Get("Stock Optional Items") = "True" Then
            P_Optional_Fields.Visible = True
        Else
            P_Optional_Fields.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Adds the same seven parameters to whichever command is passed, so every query built by the
    ''' search can refer to any of them. Empty text boxes send empty strings, which with the LIKE
    ''' '%' + x + '%' patterns match any non-null value.
    ''' </summary>
    Private Sub Add_Search_Parameters(command As SqlCommand)
        command.Parameters.AddWithValue("@C_ID", If(C_ID, ""))
        command.Parameters.AddWithValue("@Description", T_Description.Text)
        ' Appending the start and end times to the picker text makes BETWEEN take in the whole of
        ' both end days, e.g. From and To on the same day covers midnight to 11:59:59 PM.
        command.Parameters.AddWithValue("@From", DTP_From.Text & " 00:00:00 AM")
        command.Parameters.AddWithValue("@To", DTP_TO.Text & " 11:59:59 PM")
        command.Parameters.AddWithValue("@General4", CB_General4.Text)
        command.Parameters.AddWithValue("@General3", CB_General3.Text)
        command.Parameters.AddWithValue("@Category", CB_Category.Text)
    End Sub

    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click

        ' The four configurable labels are spliced into the SQL as quoted column aliases, so each
        ' single quote is doubled; an unescaped quote would end the alias literal early.
        Dim General1_Name As String = Replace(Frm_Main.General1, "'", "''")
        Dim General2_Name As String = Replace(Frm_Main.General2, "'", "''")
        Dim General3_Name As String = Replace(Frm_Main.General3, "'", "''")
        Dim General4_Name As String = Replace(Frm_Main.General4, "'", "''")

        ' The stock view has four query variants: category and General3 are added as exact-match
        ' filters only when their boxes are non-empty, while General4 is always a LIKE match.
        If RB_Stock.Checked Then

            If CB_Category.Text = "" Then
                If CB_General3.Text = "" Then


                    ' Sale rows come from Order_Main joined to Order_Details and Stock; return
                    ' rows from Order_return_details joined back to the original order line and
                    ' stock item, with money and quantity columns multiplied by -1 so they offset
                    ' sales when summed. Example: final price 100, order discount 10 gives After
                    ' Discount 100 - 100*10*0.01 = 90; with total price 120 the discounted amount
                    ' is 10 + (120 - 100) = 30; cost 15 * qty 4 gives Revenue 90 - 60 = 30.
                    sql = "select  o.I_ID as [Invoice#],O.O_Date as [Date],o.O_ID as [Order#],od.Description,Price, od.Qty, od.Total_Price, od.Item_Discount, od.Final_Price,o.Discount,round((od.final_price -(od.final_price *o.discount *0.01)),2) as [After Discount],round((((od.final_price)* 0.01 * o.discount )+ (od.total_price-od.final_price) ),2) as [DISCOUNTED AMOUNT],od.TYPE,S.Category,od.Cost_Price*od.Qty as [Cost Price],round((od.final_price -(od.final_price *o.discount *0.01)),2) - round(od.Cost_Price*od.Qty,2) as [Revenue],S.Barcode ,s.general1  as  '" & General1_Name & "',s.general2  as  '" & General2_Name & "',s.general3  as  '" & General3_Name & "',s.general4  as  '" & General4_Name & "'      from Order_Main O, Order_Details OD, Stock S where o.C_ID=@C_ID and s.description like '%' + @Description + '%' and S.id = od.Item_id and  OD.O_Date=o.O_Date  and od.delete_flag ='0' and Od.O_Date between @From and @To and o.delete_flag='0' and s.General4 like N'%' + @General4 + N'%'  and od.Type='STOCK' " &
                "Union All " &
           " Select  sd.Return_Number, sd.Entry_Date,sd.Invoice_Number, sd.Description,sd.Price *(-1), sd.Qty*(-1),sd.Total_Price*(-1), sd.Item_Discount, sd.Final_Price*(-1),sc.Discount,round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) *(-1),round((((sd.final_price)* 0.01 * sc.discount )+ (sd.total_price-sd.final_price) ),2)*(-1),sd.TYPE,sd.Category, od.Cost_Price*sd.Qty*(-1), (round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) - od.Cost_Price*sd.qty)*(-1),S.Barcode,s.general1  as  '" & General1_Name & "',s.general2  as  '" & General2_Name & "',s.general3  as  '" & General3_Name & "',s.general4  as  '" & General4_Name & "'   from Order_return_details sd,Order_return SC, Order_Details OD , Stock S where sc.C_ID=@C_ID and s.description like '%' + @Description + '%' and S.id=od.Item_id And  OD.ID=sd.OD_ID And sc.return_number=sd.return_number And sd.delete_flag='0' And sd.entry_date between @From and @To and s.General4 like N'%' + @General4 + N'%' and od.Type='STOCK' ORDER BY O.O_Date ASC"

                Else

                    ' Same as the unfiltered variant plus an exact s.General3 = @General3
                    ' condition in both halves of the union.
                    sql = "select  o.I_ID as [Invoice#],O.O_Date as [Date],o.O_ID as [Order#],od.Description,Price, od.Qty, od.Total_Price, od.Item_Discount, od.Final_Price,o.Discount,round((od.final_price -(od.final_price *o.discount *0.01)),2) as [After Discount],round((((od.final_price)* 0.01 * o.discount )+ (od.total_price-od.final_price) ),2) as [DISCOUNTED AMOUNT],od.TYPE,S.Category,od.Cost_Price*od.Qty as [Cost Price],round((od.final_price -(od.final_price *o.discount *0.01)),2) - round(od.Cost_Price*od.Qty,2) as [Revenue],S.Barcode,s.general1  as  '" & General1_Name & "',s.general2  as  '" & General2_Name & "',s.general3  as  '" & General3_Name & "',s.general4  as  '" & General4_Name & "'     from Order_Main O, Order_Details OD, Stock S where o.C_ID=@C_ID and s.description like '%' + @Description + '%' and  S.id = od.Item_id and  OD.O_Date=o.O_Date  and od.delete_flag ='0' and Od.O_Date between @From and @To and o.delete_flag='0' and s.General4 like N'%' + @General4 + N'%' and s.General3 = @General3 and od.Type='STOCK' " &
                                                 "Union All " &
  " Select  sd.Return_Number, sd.Entry_Date,sd.Invoice_Number, sd.Description,sd.Price *(-1), sd.Qty*(-1),sd.Total_Price*(-1), sd.Item_Discount, sd.Final_Price*(-1),sc.Discount,round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) *(-1),round((((sd.final_price)* 0.01 * sc.discount )+ (sd.total_price-sd.final_price) ),2)*(-1),sd.TYPE,sd.Category, od.Cost_Price*sd.Qty*(-1), (round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) - od.Cost_Price*sd.qty)*(-1),S.Barcode,s.general1  as  '" & General1_Name & "',s.general2  as  '" & General2_Name & "',s.general3  as  '" & General3_Name & "',s.general4  as  '" & General4_Name & "'   from Order_return_details sd,Order_return SC, Order_Details OD , Stock S where sc.C_ID=@C_ID and s.description like '%' + @Description + '%' and  S.id=od.Item_id And  OD.ID=sd.OD_ID And sc.return_number=sd.return_number And sd.delete_flag='0' And sd.entry_date between @From and @To and s.General4 like N'%' + @General4 + N'%' and s.General3 = @General3 and od.Type='STOCK'  ORDER BY O.O_Date ASC"

                End If
            Else

                If CB_General3.Text = "" Then
                    ' Adds s.category = @Category to both halves; returns are still filtered on
                    ' the stock item's category, while the category column they show comes from
                    ' the return line.
                    sql = "select  o.I_ID as [Invoice#],O.O_Date as [Date],o.O_ID as [Order#],od.Description,Price, od.Qty, od.Total_Price, od.Item_Discount, od.Final_Price,o.Discount,round((od.final_price -(od.final_price *o.discount *0.01)),2) as [After Discount],round((((od.final_price)* 0.01 * o.discount )+ (od.total_price-od.final_price) ),2) as [DISCOUNTED AMOUNT],od.TYPE,S.Category,od.Cost_Price*od.Qty as [Cost Price],round((od.final_price -(od.final_price *o.discount *0.01)),2) - round(od.Cost_Price*od.Qty,2) as [Revenue],S.Barcode ,s.general1  as  '" & General1_Name & "',s.general2  as  '" & General2_Name & "',s.general3  as  '" & General3_Name & "',s.general4  as  '" & General4_Name & "'     from Order_Main O, Order_Details OD, Stock S where o.C_ID=@C_ID and s.category =@Category and s.description like '%' + @Description + '%' and S.id = od.Item_id and  OD.O_Date=o.O_Date  and od.delete_flag ='0' and Od.O_Date between @From and @To and o.delete_flag='0' and s.General4 like N'%' + @General4 + N'%'  and od.Type='STOCK' " &
                    "Union All " &
           " Select  sd.Return_Number, sd.Entry_Date,sd.Invoice_Number, sd.Description,sd.Price *(-1), sd.Qty*(-1),sd.Total_Price*(-1), sd.Item_Discount, sd.Final_Price*(-1),sc.Discount,round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) *(-1),round((((sd.final_price)* 0.01 * sc.discount )+ (sd.total_price-sd.final_price) ),2)*(-1),sd.TYPE,sd.Category, od.Cost_Price*sd.Qty*(-1), (round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) - od.Cost_Price*sd.qty)*(-1),S.Barcode ,s.general1  as  '" & General1_Name & "',s.general2  as  '" & General2_Name & "',s.general3  as  '" & General3_Name & "',s.general4  as  '" & General4_Name & "'  from Order_return_details sd,Order_return SC, Order_Details OD , Stock S where s.category =@Category  and sc.C_ID=@C_ID and s.description like '%' + @Description + '%' and S.id=od.Item_id And  OD.ID=sd.OD_ID And sc.return_number=sd.return_number And sd.delete_flag='0' And sd.entry_date between @From and @To and s.General4 like N'%' + @General4 + N'%' and od.Type='STOCK'  ORDER BY O.O_Date ASC"
                Else
                    ' Applies both the category and General3 equality filters in both halves.
                    sql = "select  o.I_ID as [Invoice#],O.O_Date as [Date],o.O_ID as [Order#],od.Description,Price, od.Qty, od.Total_Price, od.Item_Discount, od.Final_Price,o.Discount,round((od.final_price -(od.final_price *o.discount *0.01)),2) as [After Discount],round((((od.final_price)* 0.01 * o.discount )+ (od.total_price-od.final_price) ),2) as [DISCOUNTED AMOUNT],od.TYPE,S.Category,od.Cost_Price*od.Qty as [Cost Price],round((od.final_price -(od.final_price *o.discount *0.01)),2) - round(od.Cost_Price*od.Qty,2) as [Revenue],S.Barcode ,s.general1  as  '" & General1_Name & "',s.general2  as  '" & General2_Name & "',s.general3  as  '" & General3_Name & "',s.general4  as  '" & General4_Name & "'     from Order_Main O, Order_Details OD, Stock S where o.C_ID=@C_ID and s.category =@Category and s.description like '%' + @Description + '%' and  S.id = od.Item_id and  OD.O_Date=o.O_Date  and od.delete_flag ='0' and Od.O_Date between @From and @To and o.delete_flag='0' and s.General4 like N'%' + @General4 + N'%' and s.General3 = @General3 and od.Type='STOCK' " &
                                                  "Union All " &
  " Select  sd.Return_Number, sd.Entry_Date,sd.Invoice_Number, sd.Description,sd.Price *(-1), sd.Qty*(-1),sd.Total_Price*(-1), sd.Item_Discount, sd.Final_Price*(-1),sc.Discount,round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) *(-1),round((((sd.final_price)* 0.01 * sc.discount )+ (sd.total_price-sd.final_price) ),2)*(-1),sd.TYPE,sd.Category, od.Cost_Price*sd.Qty*(-1), (round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) - od.Cost_Price*sd.qty)*(-1),S.Barcode ,s.general1  as  '" & General1_Name & "',s.general2  as  '" & General2_Name & "',s.general3  as  '" & General3_Name & "',s.general4  as  '" & General4_Name & "'  from Order_return_details sd,Order_return SC, Order_Details OD , Stock S where sc.C_ID=@C_ID and s.category =@Category and s.description like '%' + @Description + '%' and  S.id=od.Item_id And  OD.ID=sd.OD_ID And sc.return_number=sd.return_number And sd.delete_flag='0' And sd.entry_date between @From and @To and s.General4 like N'%' + @General4 + N'%' and s.General3 = @General3 and od.Type='STOCK'  ORDER BY O.O_Date ASC "
                End If

            End If

        ElseIf RB_Services.Checked Then

            ' Non-stock lines have no Stock join, so the category column is a constant empty
            ' string and no barcode or optional columns are returned. Vouchers sent from the
            ' client are appended as rows with quantity 1, type 'Voucher', zero cost and the full
            ' amount as After Discount and Revenue, padded to the same 16 columns the UNION ALL
            ' requires.
            sql = " select  o.I_ID as [Invoice#],O.O_Date as [Date],o.O_ID as [Order#],od.Description,Price, od.Qty, od.Total_Price, od.Item_Discount, od.Final_Price,o.Discount,round((od.final_price -(od.final_price *o.discount *0.01)),2) as [After Discount],round((((od.final_price)* 0.01 * o.discount )+ (od.total_price-od.final_price) ),2) as [DISCOUNTED AMOUNT],od.TYPE,'',od.Cost_Price*od.Qty as [Cost Price],round((od.final_price -(od.final_price *o.discount *0.01)),2) - round(od.Cost_Price*od.Qty,2) as [Revenue]     from Order_Main O, Order_Details OD where o.C_ID=@C_ID and   OD.O_Date=o.O_Date  and od.delete_flag ='0' and od.description like '%' + @Description + '%' and Od.O_Date between @From and @To and o.delete_flag='0'  and od.Type <> 'STOCK' " &
                " Union All " &
           " Select  sd.Return_Number, sd.Entry_Date,sd.Invoice_Number, sd.Description,sd.Price *(-1), sd.Qty*(-1),sd.Total_Price*(-1), sd.Item_Discount, sd.Final_Price*(-1),sc.Discount,round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) *(-1),round((((sd.final_price)* 0.01 * sc.discount )+ (sd.total_price-sd.final_price) ),2)*(-1),sd.TYPE,'', od.Cost_Price*sd.Qty*(-1), (round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) - od.Cost_Price*sd.qty)*(-1)  from Order_return_details sd,Order_return SC, Order_Details OD  where   SC.C_ID=@C_ID and  OD.ID=sd.OD_ID And sc.return_number=sd.return_number and od.description like '%' + @Description + '%' And sd.delete_flag='0' And sd.entry_date between @From and @To and od.Type<>'STOCK' " &
"Union All " &
                 " Select  V.ID, V.Entry_Date,'0', V.Reference,V.Amount, '1',v.Amount, '0', V.Amount,'0',V.Amount,'0','Voucher','','0', V.Amount   from  Vouchers V  where    v.delete_flag='0' and reference like '%' + @Description + '%' and v.C_ID_From=@C_ID And v.entry_date between @From and @To "

        ElseIf RB_All.Checked Then

            ' Combines stock sales, non-stock sales, stock returns, non-stock returns and
            ' vouchers; every part returns 17 columns, with empty strings padding barcode and
            ' category where no Stock row is joined. Description is matched on the stock item for
            ' stock rows and on the order line for the others, and the category and General
            ' filters are not applied in this view.
            sql = "select  o.I_ID as [Invoice#],O.O_Date as [Date],o.O_ID as [Order#],od.Description,Price, od.Qty, od.Total_Price, od.Item_Discount, od.Final_Price,o.Discount,round((od.final_price -(od.final_price *o.discount *0.01)),2) as [After Discount],round((((od.final_price)* 0.01 * o.discount )+ (od.total_price-od.final_price) ),2) as [DISCOUNTED AMOUNT],od.TYPE,S.Category,od.Cost_Price*od.Qty as [Cost Price],round((od.final_price -(od.final_price *o.discount *0.01)),2) - round(od.Cost_Price*od.Qty,2) as [Revenue],S.Barcode     from Order_Main O, Order_Details OD, Stock S where  o.C_ID=@C_ID and S.id = od.Item_id and  OD.O_Date=o.O_Date and s.description like '%' + @Description + '%'  and od.delete_flag ='0' and Od.O_Date between @From and @To and o.delete_flag='0'  and od.Type='STOCK'" &
        "union all " &
            "select  o.I_ID as [Invoice#],O.O_Date as [Date],o.O_ID as [Order#],od.Description,Price, od.Qty, od.Total_Price, od.Item_Discount, od.Final_Price,o.Discount,round((od.final_price -(od.final_price *o.discount *0.01)),2) as [After Discount],round((((od.final_price)* 0.01 * o.discount )+ (od.total_price-od.final_price) ),2) as [DISCOUNTED AMOUNT],od.TYPE,'',od.Cost_Price*od.Qty as [Cost Price],round((od.final_price -(od.final_price *o.discount *0.01)),2) - round(od.Cost_Price*od.Qty,2) as [Revenue],''     from Order_Main O, Order_Details OD where   o.C_ID=@C_ID and  OD.O_Date=o.O_Date  and od.delete_flag ='0' and od.description like '%' + @Description + '%' and Od.O_Date between @From and @To and o.delete_flag='0'  and od.Type <> 'STOCK' " &
                " Union All " &
           " Select  sd.Return_Number, sd.Entry_Date,sd.Invoice_Number, sd.Description,sd.Price *(-1), sd.Qty*(-1),sd.Total_Price*(-1), sd.Item_Discount, sd.Final_Price*(-1),sc.Discount,round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) *(-1),round((((sd.final_price)* 0.01 * sc.discount )+ (sd.total_price-sd.final_price) ),2)*(-1),sd.TYPE,sd.Category, od.Cost_Price*sd.Qty*(-1), (round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) - od.Cost_Price*sd.qty)*(-1),S.Barcode  from Order_return_details sd,Order_return SC, Order_Details OD , Stock S where  SC.C_ID=@C_ID and S.id=od.Item_id And  OD.ID=sd.OD_ID and s.description like '%' + @Description + '%' And sc.return_number=sd.return_number And sd.delete_flag='0' And sd.entry_date between @From and @To and od.Type='STOCK' " &
"Union All " &
          " Select  sd.Return_Number, sd.Entry_Date,sd.Invoice_Number, sd.Description,sd.Price *(-1), sd.Qty*(-1),sd.Total_Price*(-1), sd.Item_Discount, sd.Final_Price*(-1),sc.Discount,round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) *(-1),round((((sd.final_price)* 0.01 * sc.discount )+ (sd.total_price-sd.final_price) ),2)*(-1),sd.TYPE,'', od.Cost_Price*sd.Qty*(-1), (round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) - od.Cost_Price*sd.qty)*(-1),''  from Order_return_details sd,Order_return SC, Order_Details OD  where    SC.C_ID=@C_ID and OD.ID=sd.OD_ID And sc.return_number=sd.return_number and od.description like '%' + @Description + '%' And sd.delete_flag='0' And sd.entry_date between @From and @To and od.Type <>'STOCK' " &
"Union All " &
                 " Select  V.ID, V.Entry_Date,'0', V.Reference,V.Amount, '1',v.Amount, '0', V.Amount,'0',V.Amount,'0','Voucher','','0', V.Amount,''  from  Vouchers V  where    v.delete_flag='0' and v.C_ID_From=@C_ID and Reference like '%' + @Description + '%' And v.entry_date between @From and @To "

        End If

        ' A fresh command and adapter are built for each query, and the helper re-adds all
        ' parameters to each one.
        cmd = New SqlCommand(sql, con)
        Add_Search_Parameters(cmd)
        adp = New SqlDataAdapter(cmd)

        Dim D As New DataTable
        ' The Finally block closes the shared connection even if the fill throws, leaving it ready
        ' for the next search.
        Try
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(D)
        Finally
            con.Close()
        End Try
        ' Binding a new table replaces the columns, so the hide and sum steps below address them
        ' by position: 7 is Item_Discount, 8 Final_Price, 10 After Discount and 11 the discounted
        ' amount.
        DG.DataSource = D

        T_CASH.Text = "0"
        T_Discounted_Amounts.Text = "0"
        DG.Columns(7).Visible = False
        DG.Columns(8).Visible = False

        ' Totals are accumulated as text and parsed back with CDbl on each pass; any exception,
        ' such as an empty grid or a null cell, ends the loop and keeps whatever was summed so
        ' far.
        Try
            T_CASH.Text = "0"
            T_Discounted_Amounts.Text = "0"
            Dim x As Int16 = 0
            Do
                T_CASH.Text = CDbl(T_CASH.Text) + CDbl(DG.Item(10, x).Value.ToString())
                T_Discounted_Amounts.Text = CDbl(T_Discounted_Amounts.Text) + CDbl(DG.Item(11, x).Value.ToString())
                ' The loop stops before the grid's last row, since the Until test compares against
                ' Rows.Count - 1.
                x = x + 1
            Loop Until x = DG.Rows.Count - 1
        Catch
        End Try

        ' Applies the Standard named format to the totals once summing is complete.
        T_CASH.Text = Format(T_CASH.Text, "Standard")
        T_Discounted_Amounts.Text = Format(T_Discounted_Amounts.Text, "Standard")

        T_Count_Visits.Text = "0"

        ' The visit count is computed only when no description filter is set; otherwise the box is
        ' emptied rather than showing a count that ignores the description.
        If T_Description.Text = "" Then

            ' COUNT always returns one row, so cell (0, 0) of the bound result exists even when
            ' the client has no orders.
            sql = "select  count(I_ID) from Order_Main where   O_Date between @From and @To  and C_ID = @C_ID and delete_flag='0' "
            cmd = New SqlCommand(sql, con)
            Add_Search_Parameters(cmd)
            adp = New SqlDataAdapter(cmd)
            Dim DD As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DD)
            con.Close()
            ' The hidden DG_Drop grid is used to read the single count value from the result.
            DG_Drop.DataSource = DD
            T_Count_Visits.Text = DG_Drop.Item(0, 0).Value.ToString().Trim()
            If T_Count_Visits.Text = "" Then T_Count_Visits.Text = "0"

            ' Returns for the client in the same date range are counted here and subtracted below;
            ' this query does not filter on delete_flag. Example: 5 orders and 2 returns show 3
            ' visits.
            sql = "select  count(Return_Number) from Order_Return where  Entry_Date between @From and @To  and C_ID = @C_ID "
            cmd = New SqlCommand(sql, con)
            Add_Search_Parameters(cmd)
            adp = New SqlDataAdapter(cmd)
            Dim DDD As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DDD)
            con.Close()
            DG_Drop.DataSource = DDD
            Dim c As String = DG_Drop.Item(0, 0).Value.ToString().Trim()
            If c = "" Then c = "0"
            T_Count_Visits.Text = CInt(T_Count_Visits.Text) - CInt(c)
        Else
            T_Count_Visits.Clear()
        End If

    End Sub

    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs) Handles B_CLOSE.Click

        Close()

    End Sub

    ''' <summary>
    ''' Code 39 is the apostrophe character; marking the key as handled stops it from being typed
    ''' into the description box.
    ''' </summary>
    Private Sub T_Description_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Description.KeyPress

        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If

    End Sub

    Private Sub T_Client_Name_TextChanged(sender As Object, e As EventArgs) Handles T_Client_Name.TextChanged

    End Sub
End Class
