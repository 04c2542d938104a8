' Computes the dashboard's cost, repair margin, net revenue and net cash figures, and handles the
' form's tab and report buttons. Frm_Dashboard_Load builds the connection, sets currency labels,
' hides secondary-currency panels when there is no second currency, applies module and warehouse
' settings, and fills the warehouse list. Load_Cost and Load_Repairs query SQL Server for the
' DTP_From to DTP_TO range, filtered by warehouse when CB_Warehouse has text, and write their
' results into text boxes. Load_Net then reads those boxes (T_Revenues, T_Repairs_Total_Revenue)
' along with the cash and payment totals, so it gives current figures only after they have run.
' Every query reuses the shared sql, cmd, adp and con fields, opening and closing con around each
' fill.
Imports System.Configuration
Imports System.Data.SqlClient
Partial Public Class Frm_Dashboard
    Inherits System.Windows.Forms.Form

    Sub Load_Net()

        ' CDbl throws on an empty string, so each blank total box is set to "0" before the
        ' arithmetic below reads it.
        If T_Total_MAIN_Cash.Text = "" Then
            T_Total_MAIN_Cash.Text = "0"
        End If
        If T_Total_USD_Visa.Text = "" Then
            T_Total_USD_Visa.Text = "0"
        End If
        If T_Total_USD_Cheques.Text = "" Then
            T_Total_USD_Cheques.Text = "0"
        End If
        If T_Total_LBP_Cash.Text = "" Then
            T_Total_LBP_Cash.Text = "0"
        End If
        If T_Total_LBP_Visa.Text = "" Then
            T_Total_LBP_Visa.Text = "0"
        End If
        If T_Total_LBP_Cheques.Text = "" Then
            T_Total_LBP_Cheques.Text = "0"
        End If

        If T_PMT_LBP_Cash.Text = "" Then
            T_PMT_LBP_Cash.Text = "0"
        End If


        If T_PMT_LBP_Cheques.Text = "" Then
            T_PMT_LBP_Cheques.Text = "0"
        End If

        If T_PMT_USD_Cash.Text = "" Then
            T_PMT_USD_Cash.Text = "0"
        End If

        If T_PMT_USD_Cheques.Text = "" Then
            T_PMT_USD_Cheques.Text = "0"
        End If

        If T_C_PMT_LBP_Cash.Text = "" Then
            T_C_PMT_LBP_Cash.Text = "0"
        End If


        If T_C_PMT_LBP_Cheques.Text = "" Then
            T_C_PMT_LBP_Cheques.Text = "0"
        End If

        If T_C_PMT_USD_Cash.Text = "" Then
            T_C_PMT_USD_Cash.Text = "0"
        End If

        If T_C_PMT_USD_Cheques.Text = "" Then
            T_C_PMT_USD_Cheques.Text = "0"
        End If


        If T_Expense_USD.Text = "" Then
            T_Expense_USD.Text = "0"
        End If
        If T_Expense_LBP.Text = "" Then
            T_Expense_LBP.Text = "0"
        End If

        ' Any value other than "Divide", including a missing setting, takes the multiply branch.
        ' In this branch secondary-currency amounts are divided by the sell rate: main cash 100
        ' plus LBP cash 150000 at rate 15000 gives Total_RV 110.
        If (ConfigurationManager.AppSettings.Get("Currency Control") = "Divide") Then
            'Main Currency RV
            L_Net_Revenue.Text = "Net Revenue " & Frm_Main.Main_Currency_Label
            L_Net_Cash.Text = "Net Cash " & Frm_Main.Main_Currency_Label
            Total_RV = (CDbl(T_Total_MAIN_Cash.Text) + (CDbl(T_Total_LBP_Cash.Text) / Frm_Main.LBP_RATE_SELL) + CDbl(T_Total_USD_Visa.Text) + (CDbl(T_Total_LBP_Visa.Text) / Frm_Main.LBP_RATE_SELL) + CDbl(T_Total_USD_Cheques.Text) + (CDbl(T_Total_LBP_Cheques.Text) / Frm_Main.LBP_RATE_SELL))
            'Main Currency Payments & Expenses
            Total_PV = (CDbl(T_PMT_USD_Cash.Text) + (CDbl(T_PMT_LBP_Cash.Text) / Frm_Main.LBP_RATE_SELL) + CDbl(T_PMT_USD_Cheques.Text) + (CDbl(T_PMT_LBP_Cheques.Text) / Frm_Main.LBP_RATE_SELL) + CDbl(T_C_PMT_USD_Cash.Text) + (CDbl(T_C_PMT_LBP_Cash.Text) / Frm_Main.LBP_RATE_SELL) + CDbl(T_C_PMT_USD_Cheques.Text) + (CDbl(T_C_PMT_LBP_Cheques.Text) / Frm_Main.LBP_RATE_SELL))
            ' Expenses convert with the buy rate, while revenue and payments use the sell rate.
            Total_Expenses = (CDbl(T_Expense_USD.Text) + (CDbl(T_Expense_LBP.Text) / Frm_Main.LBP_RATE_Buy))
        Else
            ' Currency Multiply 
            'Main Currency RV
            L_Net_Revenue.Text = "Net Revenue " & Frm_Main.Main_Currency_Label
            L_Net_Cash.Text = "Net Cash " & Frm_Main.Main_Currency_Label
            ' The same sums as the divide branch, but every secondary-currency amount is
            ' multiplied by the rate instead.
            Total_RV = (CDbl(T_Total_LBP_Cash.Text) * Frm_Main.LBP_RATE_SELL + CDbl(T_Total_MAIN_Cash.Text) + CDbl(T_Total_USD_Visa.Text) + CDbl(T_Total_LBP_Visa.Text) * Frm_Main.LBP_RATE_SELL + CDbl(T_Total_LBP_Cheques.Text) * Frm_Main.LBP_RATE_SELL + CDbl(T_Total_USD_Cheques.Text))
            'Main Currency Payments & Expenses
            Total_PV = (CDbl(T_PMT_LBP_Cash.Text) * Frm_Main.LBP_RATE_SELL + CDbl(T_PMT_USD_Cash.Text) + CDbl(T_PMT_LBP_Cheques.Text) * Frm_Main.LBP_RATE_SELL + CDbl(T_PMT_USD_Cheques.Text) + CDbl(T_C_PMT_LBP_Cash.Text) * Frm_Main.LBP_RATE_SELL + CDbl(T_C_PMT_USD_Cash.Text) + CDbl(T_C_PMT_LBP_Cheques.Text) * Frm_Main.LBP_RATE_SELL + CDbl(T_C_PMT_USD_Cheques.Text))
            Total_Expenses = (CDbl(T_Expense_USD.Text) + (CDbl(T_Expense_LBP.Text) * Frm_Main.LBP_RATE_Buy))
        End If

        ' Money transfers are defaulted here rather than above because only the net revenue line
        ' reads them.
        If T_Money_Transfers.Text = "" Then
            T_Money_Transfers.Text = "0"
        End If
        ' The revenue sum is rounded to 2 places but expenses to a whole number: revenues 500.456
        ' + transfers 20 + repairs 30 gives 550.46, minus expenses 10.6 rounded to 11, leaving
        ' 539.46.
        T_Net_Revenue.Text = Math.Round(CDbl(T_Revenues.Text) + CDbl(T_Money_Transfers.Text) + CDbl(T_Repairs_Total_Revenue.Text), 2) - Math.Round(CDbl(Total_Expenses))
        ' Net cash is collected totals minus payments, both already in the main currency.
        T_Net_Cash.Text = Math.Round(CDbl(Total_RV) - CDbl(Total_PV), 2)

    End Sub

    Sub Load_Repairs()
        ' Sums cost and selling price over finished, non-deleted repair orders in the date range,
        ' counting only products whose Client_ID matches a client row.
        sql = "select Sum(Total_Cost_Price), sum(Total_Selling_Price) from Product P, Clients C where Type='Repair Order' and C.ID = p.Client_ID 
                    and p.Entry_Date between @From and @To  
                and  p.delete_flag='0' and status ='Finished'"

        ' @Warehouse is always added below, but the SQL uses it only when this clause is appended.
        If CB_Warehouse.Text <> "" Then
            sql = sql & " and P.Warehouse=@Warehouse "
        End If

        cmd = New SqlCommand(sql, con)
        ' Appending the times makes the range cover the whole of the To day; SQL Server must be
        ' able to parse the picker's text plus the time.
        cmd.Parameters.AddWithValue("@From", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To", DTP_TO.Text & " 11:59:59 PM")
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt0 As New DataTable
        con.Open()
        ' The select also runs here; the rows come from Fill on the next line, which leaves the
        ' explicitly opened connection open until Close.
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt0)
        con.Close()

        ' When no rows match, SUM returns NULLs, and assigning DBNull to Text throws, so the Catch
        ' sets all three boxes to zero.
        Try
            T_Repairs_Total_Cost.Text = dt0.Rows(0).ItemArray(0)
            T_Repairs_Total_Selling_Price.Text = dt0.Rows(0).ItemArray(1)
            ' Repair revenue is rounded to a whole number: selling 1200.4 minus cost 850.1 gives
            ' 350.
            T_Repairs_Total_Revenue.Text = Math.Round(CDbl(T_Repairs_Total_Selling_Price.Text) - CDbl(T_Repairs_Total_Cost.Text))
        Catch
            T_Repairs_Total_Cost.Text = 0
            T_Repairs_Total_Selling_Price.Text = 0
            T_Repairs_Total_Revenue.Text = Math.Round(CDbl(T_Repairs_Total_Selling_Price.Text) - CDbl(T_Repairs_Total_Cost.Text))
        End Try

    End Sub

    Sub Load_Cost()

        ' Cost of goods is cost price times quantity for each non-deleted order line in range,
        ' each line rounded to 2 places, with lines tied to their order by matching O_Date.
        sql = "select sum(round((od.Cost_Price * od.qty),2))  from Order_Main O, Order_Details OD,Clients C, Stock S 
            where  S.id = od.Item_Id and C.ID=O.C_ID and  OD.O_Date=O.O_Date and od.delete_flag='0' 
        and  Od.O_Date between @From and @To"

        If CB_Warehouse.Text <> "" Then
            sql = sql & " and O.Warehouse=@Warehouse "
        End If

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To", DTP_TO.Text & " 11:59:59 PM")
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt0 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt0)
        con.Close()
        ' The value is read through DG_Temp; a NULL sum becomes an empty string via ToString,
        ' which the check below turns into "0".
        DG_Temp.DataSource = dt0
        T_Total_Cost.Text = DG_Temp.Item(0, 0).Value.ToString
        If T_Total_Cost.Text = "" Then
            T_Total_Cost.Text = "0"
        End If

        ' Substract Sold Returns Cost
        Try
            ' Returned cost uses the original line's cost price times the returned quantity,
            ' filtered by the return's entry date rather than the order date.
            sql = "select sum(round((od.Cost_Price * ord.qty),2)) from Order_Main O,Order_Return_Details ord,
            Order_Details OD,Clients C,Order_Return Orr, Stock S where  od.item_Id = s.Id  
                and  orr.return_number=ord.return_number  and ord.OD_ID=od.id and C.ID=O.C_ID 
                    and  OD.O_Date=O.O_Date and od.delete_flag='0' and ord.delete_flag='0' 
            and Orr.Entry_Date between @From and @To "

            If CB_Warehouse.Text <> "" Then
                sql = sql & " and orr.Warehouse=@Warehouse "
            End If

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@From", DTP_From.Text & " 00:00:00 AM")
            cmd.Parameters.AddWithValue("@To", DTP_TO.Text & " 11:59:59 PM")
            cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt02 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt02)
            con.Close()
            DG_Temp.DataSource = dt02
            ' Cost 1000 with returns costing 150 leaves 850. If no returns match, the empty string
            ' makes CDbl throw and the gross cost stays.
            T_Total_Cost.Text = CDbl(T_Total_Cost.Text) - CDbl(DG_Temp.Item(0, 0).Value.ToString)

        Catch
            ' Closes the connection if the failure happened while it was open.
            con.Close()
        End Try
        Try
            ' Gross revenue is sales after returns minus the net cost computed above.
            T_Revenues.Text = CDbl(T_Sales_After_Returns.Text) - CDbl(T_Total_Cost.Text)
            T_Total_Cost.Text = Format(T_Total_Cost.Text, "Standard")
            T_Revenues.Text = Format(T_Revenues.Text, "Standard")
            ' With revenue 250 and sales 1000 this gives 25, and 0 when there are no sales.
            If CDbl(T_Sales_After_Returns.Text) = 0 Then
                T_Revenue_Percentage.Text = "0"
            Else
                ' The percentage is computed from T_Revenues after it has already been formatted.
                T_Revenue_Percentage.Text = (CDbl(T_Revenues.Text) / (CDbl(T_Sales_After_Returns.Text))) * 100
            End If
            T_Revenue_Percentage.Text = Format(T_Revenue_Percentage.Text, "Standard")

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' B is set to the tab number only for the duration of the Check_B call, then reset to "0".
    ''' </summary>
    Private Sub B2_Click(sender As Object, e As EventArgs) Handles B2.Click
        B = "2"
        Check_B()
        TC_Main.SelectedTab = TD2
        B = "0"
    End Sub

    Private Sub B3_Click(sender As Object, e As EventArgs) Handles B3.Click
        B = "3"
        Check_B()
        TC_Main.SelectedTab = TD3
        B = "0"
    End Sub

    Private Sub B4_Click(sender As Object, e As EventArgs) Handles B4.Click
        B = "4"
        Check_B()
        TC_Main.SelectedTab = TD4
        B = "0"
    End Sub

    Private Sub B5_Click(sender As Object, e As EventArgs) Handles B5.Click
        B = "5"
        Check_B()
        TC_Main.SelectedTab = TD5
        B = "0"
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' This has no Handles clause, so nothing in this class attaches it to an event; Button8_Click
    ''' opens the same form.
    ''' </summary>
    Private Sub Button1_Click_3(sender As Object, e As EventArgs)
        Frm_Reports_Sales.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)
        Frm_Reports_Receivables_Date_Range.Show()
    End Sub

    ''' <summary>
    ''' Opens both the purchase order and expense reports together, as Button8_Click_1 does.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs)
        Frm_Reports_Purchase_Orders.Show()
        Frm_Reports_Expenses.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs)
        Frm_Reports_Maintenance_Sepcial_Orders.Show()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs)
        Frm_Reports_Adjustments.Show()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Frm_Print_Dashboard.Show()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles B_More_Details.Click
        Frm_Reports_Sales.Show()
    End Sub

    Private Sub Button1_Click_4(sender As Object, e As EventArgs) Handles Button1.Click
        Frm_Reports_Receivables_Date_Range.Show()
    End Sub

    Private Sub Button8_Click_1(sender As Object, e As EventArgs) Handles Button8.Click
        Frm_Reports_Purchase_Orders.Show()
        Frm_Reports_Expenses.Show()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Frm_Reports_Maintenance_Sepcial_Orders.Show()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Frm_Reports_Adjustments.Show()
    End Sub

    Private Sub Panel55_Paint(sender As Object, e As PaintEventArgs) Handles Panel55.Paint

    End Sub

    Private Sub Frm_Dashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The language switch runs before the layout config and before the labels below overwrite
        ' their text.
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)

        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is the first appSettings entry by position, so reordering the
        ' config entries changes which database is used.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)

        L_Main_A.Text = "Total " & Frm_Main.Main_Currency_Label
        L_Main_B.Text = "Total " & Frm_Main.Main_Currency_Label
        L_Main_C.Text = "Total " & Frm_Main.Main_Currency_Label

        L_Main_D.Text = "Total " & Frm_Main.Main_Currency_Label
        L_Main_E.Text = "Total " & Frm_Main.Main_Currency_Label
        L_ADJ_CLIENTS.Text = "Clients " & Frm_Main.Main_Currency_Label
        L_ADJ_SUPPLIERS.Text = "Suppliers " & Frm_Main.Main_Currency_Label


        ' A secondary label of "-" means there is no second currency, so its panels are hidden and
        ' the secondary labels keep their text.
        If Frm_Main.Secondary_Currency_Label = "-" Then

            Panel32.Visible = False
            Panel34.Visible = False
            Panel35.Visible = False
            Panel36.Visible = False

            Panel43.Visible = False
            Panel45.Visible = False
            Panel47.Visible = False

            Panel66.Visible = False
            Panel68.Visible = False
            Panel69.Visible = False

            Panel55.Visible = False
            Panel57.Visible = False
            Panel63.Visible = False
            Panel61.Visible = False

        Else

            L_Secondary_A.Text = "Total " & Frm_Main.Secondary_Currency_Label
            L_Secondary_B.Text = "Total " & Frm_Main.Secondary_Currency_Label
            L_Secondary_C.Text = "Total " & Frm_Main.Secondary_Currency_Label
            L_Secondary_D.Text = "Total " & Frm_Main.Secondary_Currency_Label
            L_Secondary_E.Text = "Total " & Frm_Main.Secondary_Currency_Label
        End If

        ' Same pattern as the B buttons, selecting the first tab when the form opens.
        B = "1"
        Check_B()
        TC_Main.SelectedTab = TD1
        B = "0"

        If ConfigurationManager.AppSettings.Get("Money Transfer Module") = "True" Then

            P1_Money_Transfers.Visible = True
            P2_Money_Transfers.Visible = True
            T_Money_Transfers.Visible = True

        Else

            P1_Money_Transfers.Visible = False
            P2_Money_Transfers.Visible = False
            T_Money_Transfers.Visible = False

        End If

        CB_Warehouse.Text = (ConfigurationManager.AppSettings.Get("Default Warehouse")).ToString
        If ConfigurationManager.AppSettings.Get("Inventory Warehouses") = "True" Then
            CB_Warehouse.Visible = True
            L_Warehouse.Visible = True
        Else
            CB_Warehouse.Visible = False
            L_Warehouse.Visible = False
        End If

        ' Only access rights 1, 2 and 4 may change warehouse; other users stay on the configured
        ' default.
        If Frm_Login.T_Access_Right.Text <> "1" And Frm_Login.T_Access_Right.Text <> "2" And Frm_Login.T_Access_Right.Text <> "4" Then
            CB_Warehouse.Enabled = False
        Else
            CB_Warehouse.Enabled = True
        End If

        CB_Warehouse.Items.Clear()
        sql = " select Warehouse FROM Setup_warehouses  Order by Warehouse asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt12 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt12)
        con.Close()
        ' Do...Loop Until adds the first row before checking the count, so an empty table throws
        ' on Rows(0) and the empty Catch leaves the list empty. The Short counter also throws past
        ' 32767 rows.
        Try
            Dim i As Short = 0
            Do
                CB_Warehouse.Items.Add(dt12.Rows(i).ItemArray(0).ToString)
                i += 1
            Loop Until i = dt12.Rows.Count
        Catch
        End Try

    End Sub


End Class
