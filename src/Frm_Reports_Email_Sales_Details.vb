' Builds a sales details report for the current operation day when the form loads, shows it in the
' grid, totals its discounted amounts and hands it to a print form. Load picks one of two queries
' by Receiver_Email, binds the result to DG, sums two columns into T_CASH and
' T_Discounted_Amounts, then calls B_Print_Click directly. B_Print_Click clears the Z_Sales_Report
' staging tables, writes one header row from the totals and one detail row per grid row, then
' opens the static or dynamic print form. Both methods share con, cmd, sql and adp as form fields,
' so con must be created in Load before printing runs.
Imports System.Configuration
Imports System.Data.SqlClient
Public Class Frm_Reports_Email_Sales_Details
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Passed unchanged to whichever print form B_Print_Click opens.
    ''' </summary>
    Public frm As String
    Public Receiver As String
    Public Receiver_Email As String
    ''' <summary>
    ''' Goes in front of each stored invoice number; when the print-prefix setting is not "True" it
    ''' keeps whatever value it already holds.
    ''' </summary>
    Public Prefix As String
    Private Sub Frm_Reports_Email_Sales_Details_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call SwitchLanguage(Me, Frm_Main.Default_Language)
        LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is the first entry of appSettings, read by index rather than by
        ' key.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        ' Receiver_Email chooses the layout; any value other than the two tested strings leaves
        ' the grid empty and nothing is printed.
        If Receiver_Email = "EMAIL REPORT DETAILS" Then
            Receiver = "Sales Details"
            ' Four result sets are joined with UNION ALL: stock sales, non-stock sales with blank
            ' Category and Barcode, stock returns, and non-stock returns. Return rows negate
            ' price, qty, totals, cost and VAT amount so that they subtract from the totals.
            ' Example: a final price of 100 with a 10 percent order discount gives After Discount
            ' 90. With a total price of 110 the discounted amount is 10 + 10 = 20. A cost of 5 ×
            ' qty 12 = 60 leaves a revenue of 30.
            sql = "select   C.Name" & ", " & "o.I_ID as [Invoice#]" & "," & "O.O_Date as [Date]" & "," & "o.O_ID as [Order#],od.Description,Price, od.Qty, od.Total_Price, od.Item_Discount, od.Final_Price,
            o.Discount,round((od.final_price -(od.final_price *o.discount *0.01)),2) as [After Discount],
        round((((od.final_price)* 0.01 * o.discount )+ (od.total_price-od.final_price) ),2) as [DISCOUNTED AMOUNT],od.TYPE,S.Category,od.Cost_Price*od.Qty as [Cost Price],
        round((od.final_price -(od.final_price *o.discount *0.01)),2) - round(od.Cost_Price*od.Qty,2) as [Revenue],S.Barcode,
            O.Modified_By as [Employee],od.VAT_Percentage,od.VAT_Amount
            from Order_Main O, Order_Details OD, Stock S , Clients C where  C.ID = O.C_ID and   S.id = od.Item_id and  OD.O_Date=o.O_Date
            and od.delete_flag ='0' 
            and Od.Operation_Day =@Operation_Day and o.Operation_Day_Order_ID=@Operation_Day_Order_ID
            and o.delete_flag='0'  and od.Type='STOCK'"
            sql &= "union all Select  C.Name,  o.I_ID As [Invoice#],O.O_Date As [Date],o.O_ID As [Order#],od.Description,Price, od.Qty, od.Total_Price, od.Item_Discount, od.Final_Price,
                    o.Discount,round((od.final_price -(od.final_price *o.discount *0.01)),2) as [After Discount],
                round((((od.final_price)* 0.01 * o.discount )+ (od.total_price-od.final_price) ),2) as [DISCOUNTED AMOUNT],od.TYPE,'',
                od.Cost_Price*od.Qty as [Cost Price],round((od.final_price -(od.final_price *o.discount *0.01)),2) - round(od.Cost_Price*od.Qty,2) as [Revenue],'',
                O.Modified_By,od.VAT_Percentage,od.VAT_Amount   
                from Order_Main O, Order_Details OD , Clients C where  C.ID = O.C_ID and    OD.O_Date=o.O_Date  and od.delete_flag ='0' 
                and Od.Operation_Day =@Operation_Day and o.Operation_Day_Order_ID=@Operation_Day_Order_ID 
                and o.delete_flag='0'  and od.Type <> 'STOCK' " &
                " Union All  Select   C.Name, sd.Return_Number, sd.Entry_Date,sd.Invoice_Number, sd.Description,sd.Price *(-1), sd.Qty*(-1),sd.Total_Price*(-1), sd.Item_Discount, 
        sd.Final_Price*(-1),sc.Discount,round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) *(-1),round((((sd.final_price)* 0.01 * sc.discount )+ (sd.total_price-sd.final_price) ),2)*(-1),
        sd.TYPE,sd.Category, od.Cost_Price*sd.Qty*(-1), (round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) - od.Cost_Price*sd.qty)*(-1),S.Barcode,SC.Employee,sd.VAT_Percentage,Sd.VAT_Amount*(-1)
        from Order_return_details sd,Order_return SC, Order_Details OD , Stock S , Clients C where  C.ID = sc.C_ID and   S.id=od.Item_id 
        And  OD.ID=sd.OD_ID  And sc.return_number=sd.return_number And sd.delete_flag='0' 
        And sd.Operation_Day =@Operation_Day and sd.Operation_Day_Order_ID=@Operation_Day_Order_ID and od.Type='STOCK'"
            ' Return rows take their cost from the original order line through OD_ID, so a return
            ' with no matching Order_Details row is left out.
            sql &= " Union All  Select   C.Name, sd.Return_Number, sd.Entry_Date,sd.Invoice_Number, sd.Description,sd.Price *(-1), sd.Qty*(-1),sd.Total_Price*(-1), sd.Item_Discount,
              sd.Final_Price*(-1),sc.Discount,round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) *(-1),round((((sd.final_price)* 0.01 * sc.discount )+ (sd.total_price-sd.final_price) ),2)*(-1),sd.TYPE,'',
              od.Cost_Price*sd.Qty*(-1), (round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) - od.Cost_Price*sd.qty)*(-1),'',sc.Employee  ,sd.VAT_Percentage,Sd.VAT_Amount*(-1)
              from Order_return_details sd,Order_return SC, Order_Details OD  , Clients C where  C.ID = sc.C_ID and    
              OD.ID=sd.OD_ID And sc.return_number=sd.return_number   And sd.delete_flag='0' 
              And sd.Operation_Day =@Operation_Day and sd.Operation_Day_Order_ID=@Operation_Day_Order_ID
                and od.Type <>'STOCK'"
            cmd = New SqlCommand(sql, con)
            ' Both filters come from text boxes on Frm_Main, which narrows the report to one
            ' operation day and one order within that day.
            cmd.Parameters.AddWithValue("@Operation_Day", Frm_Main.T_Operation_Day.Text)
            cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", Frm_Main.T_Operation_Day_Order_ID.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG.DataSource = dt
            ' Positions 7 and 8 are hidden by index. In this layout that hides Total_Price and
            ' Item_Discount, but in the management layout it hides Item_Discount and Final_Price.
            DG.Columns(7).Visible = False
            DG.Columns(8).Visible = False
            Try
                Dim R As Int16
                T_CASH.Text = "0"
                T_Discounted_Amounts.Text = "0"
                R = 0
                ' The text boxes act as running sums. Adding a Double to a String with + converts
                ' the text to a number first, so "0" plus 12.5 leaves "12.5". The loop stops when
                ' R reaches Rows.Count - 1, so the last grid row is not added. Any exception ends
                ' the loop silently and keeps the partial sums.
                Do
                    T_CASH.Text += CDbl(DG.Item("After Discount", R).Value.ToString)
                    T_Discounted_Amounts.Text += CDbl(DG.Item("DISCOUNTED AMOUNT", R).Value.ToString)
                    R = R + 1
                Loop Until R = DG.Rows.Count - 1
            Catch
            End Try
            T_CASH.Text = Format(T_CASH.Text, "Standard")
            T_Discounted_Amounts.Text = Format(T_Discounted_Amounts.Text, "Standard")
            ' Printing runs straight after loading, with no arguments; the handler does not use
            ' sender or e.
            Call B_Print_Click(Nothing, Nothing)
        End If
        If Receiver_Email = "EMAIL REPORT DETAILS Management" Then
            Receiver = "Sales Details"
            ' The management query drops the client name column, so every later column sits one
            ' position to the left. It filters only by an operation day taken from
            ' Frm_End_Day_Management, and its return half neither joins Stock nor filters by type.
            sql = "select  o.I_ID as [Invoice#],O.O_Date as [Date],o.O_ID as [Order#],Description,Price, od.Qty, od.Total_Price, od.Item_Discount, od.Final_Price,o.Discount,round((od.final_price -(od.final_price *o.discount *0.01)),2) as [After Discount],round((((od.final_price)* 0.01 * o.discount )+ (od.total_price-od.final_price) ),2) as [DISCOUNTED AMOUNT],TYPE,Category,O.Modified_By as [Employee]    from Order_Main O, Order_Details OD where   OD.O_Date=o.O_Date  and od.delete_flag ='0' and o.Operation_Day =@Operation_Day   and o.delete_flag='0'  " &
            " Union All  Select  sd.Return_Number, sd.Entry_Date,sd.Invoice_Number, Description,sd.Price *(-1), sd.Qty*(-1),sd.Total_Price*(-1), sd.Item_Discount, sd.Final_Price*(-1),sc.Discount,round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) *(-1),round((((sd.final_price)* 0.01 * sc.discount )+ (sd.total_price-sd.final_price) ),2)*(-1),TYPE,Category,Sc.Employee from Order_return_details sd,Order_return SC where  sc.return_number=sd.return_number  and sc.Operation_Day =@Operation_Day  and sd.delete_flag='0' "

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Operation_Day", Frm_End_Day_Management.DTP_Operation_Day.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG.DataSource = dt
            DG.Columns(7).Visible = False
            DG.Columns(8).Visible = False
            Try
                Dim R As Int16
                T_CASH.Text = "0"
                T_Discounted_Amounts.Text = "0"
                R = 0
                Do
                    ' In this shifted layout, indices 10 and 11 are After Discount and DISCOUNTED
                    ' AMOUNT.
                    T_CASH.Text += CDbl(DG.Item(10, R).Value.ToString)
                    T_Discounted_Amounts.Text += CDbl(DG.Item(11, R).Value.ToString)

                    R = R + 1
                Loop Until R = DG.Rows.Count - 1
            Catch
            End Try
            T_CASH.Text = Format(T_CASH.Text, "Standard")
            T_Discounted_Amounts.Text = Format(T_Discounted_Amounts.Text, "Standard")
            Call B_Print_Click(Nothing, Nothing)
        End If
    End Sub
    Private Sub B_Print_Click(sender As Object, e As EventArgs) Handles B_Print.Click

        ' Clearing the staging tables is wrapped so that a failed delete is ignored. The header
        ' insert that follows is outside any Try, so its errors reach the caller.
        Try
            sql = " delete Z_Sales_Report"
            cmd = New SqlCommand(sql, con)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            sql = " delete Z_Sales_Report_Details"
            cmd = New SqlCommand(sql, con)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        Catch
        End Try
        ' Date_From, Date_To and Filter all take Frm_Main's operation day, in both layouts.
        sql = "insert into Z_Sales_Report (Total_Sales, Total_Discounts, Date_From,Date_To, Filter) values (@Total_Sales,@Total_Discounts,@Date_From,@Date_To,@Filter)"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Total_Sales", T_CASH.Text)
        cmd.Parameters.AddWithValue("@Total_Discounts", T_Discounted_Amounts.Text)
        cmd.Parameters.AddWithValue("@Date_From", Frm_Main.T_Operation_Day.Text)
        cmd.Parameters.AddWithValue("@Date_To", Frm_Main.T_Operation_Day.Text)
        cmd.Parameters.AddWithValue("@Filter", Frm_Main.T_Operation_Day.Text)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        Try
            Dim R As Int16
            R = 0
            ' A Col_Shift of -1 moves the fixed indices below onto the management layout, which
            ' lacks the leading Name column.
            Dim Col_Shift As Integer = If(Receiver_Email = "EMAIL REPORT DETAILS Management", -1, 0)
            Do
                If ConfigurationManager.AppSettings.Get("Sales Report Print Prefix") = "True" Then
                    ' Column 5 + Col_Shift is Price in both layouts. Returns carry negated prices,
                    ' so a positive price gives INV, and a price of zero or below gives RET.
                    If DG.Item(5 + Col_Shift, R).Value > 0 Then
                        Prefix = "INV"
                    Else
                        Prefix = "RET"
                    End If
                End If
                sql = "insert into Z_Sales_Report_Details (Employee,Name,I_ID, Date, O_ID, Description, Price, Qty, Total_Price, Item_Discount, Final_Price, Discount, After_Discount, Discounted_Amount, Type) values (@Employee,@Name,@I_ID,@Date,@O_ID,@Description,@Price,@Qty,@Total_Price,@Item_Discount,@Final_Price,@Discount,@After_Discount,@Discounted_Amount,@Type)"
                cmd = New SqlCommand(sql, con)
                ' Employee is read by header name, which the union takes from its first select, so
                ' it needs no shift.
                cmd.Parameters.AddWithValue("@Employee", DG.Item("Employee", R).Value.ToString)
                ' Management rows have no client name, so an empty string is stored.
                cmd.Parameters.AddWithValue("@Name", If(Col_Shift = 0, DG.Item(0, R).Value.ToString, ""))
                cmd.Parameters.AddWithValue("@I_ID", Prefix & DG.Item(1 + Col_Shift, R).Value.ToString)
                cmd.Parameters.AddWithValue("@Date", DG.Item(2 + Col_Shift, R).Value.ToString)
                cmd.Parameters.AddWithValue("@O_ID", DG.Item(3 + Col_Shift, R).Value.ToString)
                cmd.Parameters.AddWithValue("@Description", DG.Item(4 + Col_Shift, R).Value.ToString)
                cmd.Parameters.AddWithValue("@Price", DG.Item(5 + Col_Shift, R).Value.ToString)
                cmd.Parameters.AddWithValue("@Qty", DG.Item(6 + Col_Shift, R).Value.ToString)
                cmd.Parameters.AddWithValue("@Total_Price", DG.Item(7 + Col_Shift, R).Value.ToString)
                cmd.Parameters.AddWithValue("@Item_Discount", DG.Item(8 + Col_Shift, R).Value.ToString)
                cmd.Parameters.AddWithValue("@Final_Price", DG.Item(9 + Col_Shift, R).Value.ToString)
                cmd.Parameters.AddWithValue("@Discount", DG.Item(10 + Col_Shift, R).Value.ToString)
                cmd.Parameters.AddWithValue("@After_Discount", DG.Item(11 + Col_Shift, R).Value.ToString)
                cmd.Parameters.AddWithValue("@Discounted_Amount", DG.Item(12 + Col_Shift, R).Value.ToString)
                cmd.Parameters.AddWithValue("@Type", DG.Item(13 + Col_Shift, R).Value.ToString)
                ' Each detail row opens and closes the connection on its own. The loop ends one
                ' row before Rows.Count, like the totals loop. An exception stops further inserts
                ' but keeps the rows already written.
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                R = R + 1
            Loop Until R = DG.Rows.Count - 1
        Catch
        End Try
        ' A Dynamic_Print_Layouts value of "1" selects the dynamic print form. Either form
        ' receives frm and the receiver "Email" before it is shown.
        If Frm_Main.Dynamic_Print_Layouts.Trim = "1" Then
            Frm_Print_Sales_Details_Dynamic.frm = frm
            Frm_Print_Sales_Details_Dynamic.receiver = "Email"
            Frm_Print_Sales_Details_Dynamic.Show()
        Else
            Frm_Print_Sales_Details.frm = frm
            Frm_Print_Sales_Details.Receiver = "Email"
            Frm_Print_Sales_Details.Show()
        End If

    End Sub
End Class
