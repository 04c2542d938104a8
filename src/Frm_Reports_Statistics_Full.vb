''' <summary>
''' Builds a financial summary for the date range in DTP_From and DTP_TO by running aggregate SQL
''' queries and writing each sum into a text box. B_Search_Click drives the run: each Load_ method
''' builds a parameterised command on the shared connection, fills a DataTable, binds it to the
''' scratch grid DG_Temp and reads cell values back as text. Later steps parse text boxes filled by
''' earlier ones, so order matters: Load_Sales must run before Load_Cost, and Load_Net needs the
''' revenue, repairs, receipt and payment boxes already set. Empty aggregates come back as blank
''' text and are mostly replaced by "0" before any arithmetic.
''' </summary>
Public Class Frm_Reports_Statistics_Full
    ''' <summary>
    ''' The query text, connection, command and adapter are shared by every Load_ method, and each
    ''' query overwrites them, so only one query can be in progress at a time.
    ''' </summary>
    Dim sql As String
    Dim con As SqlClient.SqlConnection
    Dim cmd As SqlClient.SqlCommand
    Dim adp As SqlClient.SqlDataAdapter
    ''' <summary>
    ''' Load_Net stores the combined receipts and payments here as strings, and CDbl turns them back
    ''' into numbers for the net cash difference.
    ''' </summary>
    Dim Total_RV As String
    Dim Total_PV As String

    Private Sub B_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub Frm_Report_Statistics_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Language and layout are applied before the connection is created, so the form is fully
        ' styled even if the configuration read below fails.
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New System.Data.SqlClient.SqlConnection
        ' The connection string is the first entry in appSettings, read by index, so that entry
        ' has to stay first in the configuration file.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)

        ' Users with access right "0" or "4" cannot change the date pickers, so their reports
        ' always cover the range the pickers hold when the form opens.
        If Frm_Login.T_Access_Right.Text = "0" Or Frm_Login.T_Access_Right.Text = "4" Then
            DTP_From.Enabled = False
            DTP_TO.Enabled = False
        End If

        ' The repairs group is shown only when the "Repairs" setting is exactly "True".
        ' B_Search_Click checks the same setting to decide whether to query repairs.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Repairs") = "True" Then
            GP_Repairs.Visible = True
        Else
            GP_Repairs.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Fills the expense boxes: general expenses in both currencies, then purchase costs made of
    ''' purchase orders plus expenses typed as product purchases.
    ''' </summary>
    Sub Load_Expesnes()
        ' Product purchase expenses are left out here because they are counted in the purchase
        ' total below. Unlike the other queries, these dates are passed as plain picker text with
        ' no time suffix.
        sql = " select sum(Amount_USd), Sum(Amount_LBP)  from Expenses   where    UPPER(expense_type) <> 'PRODUCT PURCHASE' and value_date between @From_Date and @To_Date and delete_flag ='0'"
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From_Date", DTP_From.Text)
        cmd.Parameters.AddWithValue("@To_Date", DTP_TO.Text)
        adp = New SqlClient.SqlDataAdapter(cmd)

        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt

        ' Item takes column then row, so column 0 is the USD sum and column 1 is the LBP sum of
        ' the single result row.
        T_Expense_USD.Text = DG_Temp.Item(0, 0).Value.ToString
        T_Expense_LBP.Text = DG_Temp.Item(1, 0).Value.ToString

        T_Expense_USD.Text = Format(T_Expense_USD.Text, "Standard")
        T_Expense_LBP.Text = Format(T_Expense_LBP.Text, "Standard")

        ' Purchase orders have one cost column, so the total goes into the USD or the LBP box
        ' depending on the "Currency" setting. The other box is cleared first and ends up as "0".
        sql = " select sum(Total_Cost_Price) from Purchase_Order   where   Entry_Date between @From_Date and @To_Date and delete_flag ='0' "
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From_Date", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To_Date", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlClient.SqlDataAdapter(cmd)

        Dim Dt_PP As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Dt_PP)
        con.Close()
        DG_Temp.DataSource = Dt_PP
        T_Total_Expesnes_USD_PP.Text = ""
        T_Total_Expesnes_LBP_PP.Text = ""

        If System.Configuration.ConfigurationManager.AppSettings.Get("Currency") = "USD" Then
            T_Total_Expesnes_USD_PP.Text = DG_Temp.Item(0, 0).Value.ToString
        Else
            T_Total_Expesnes_LBP_PP.Text = DG_Temp.Item(0, 0).Value.ToString
        End If


        ' Blank boxes become "0" here because CDbl further down cannot convert an empty string.
        If T_Total_Expesnes_LBP_PP.Text = "" Then
            T_Total_Expesnes_LBP_PP.Text = "0"
        End If

        If T_Total_Expesnes_USD_PP.Text = "" Then
            T_Total_Expesnes_USD_PP.Text = "0"
        End If

        Dim DT_TempChecks As New DataTable
        ' Expenses recorded with the product purchase type are added to the purchase order total
        ' so that both sources of purchases show up together.
        sql = " select sum(Amount_USd), Sum(Amount_LBP)  from Expenses   where   value_date between @From_Date and @To_Date and delete_flag ='0'  and UPPER(expense_type) = 'PRODUCT PURCHASE'"
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From_Date", DTP_From.Text)
        cmd.Parameters.AddWithValue("@To_Date", DTP_TO.Text)
        adp = New SqlClient.SqlDataAdapter(cmd)


        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DT_TempChecks)
        con.Close()
        DG_Temp.DataSource = DT_TempChecks

        Dim Tusd = DG_Temp.Item(0, 0).Value.ToString
        Dim Tlbp = DG_Temp.Item(1, 0).Value.ToString


        ' SUM over no rows returns NULL, which reads back as "", so both values are defaulted
        ' before the addition.
        If Tlbp = "" Then
            Tlbp = "0"
        End If

        If Tusd = "" Then
            Tusd = "0"
        End If

        ' The string operand is converted, so + adds numbers here. For example, Tusd "250" and a
        ' box holding "1000" give 1250.
        T_Total_Expesnes_USD_PP.Text = Tusd + CDbl(T_Total_Expesnes_USD_PP.Text)
        T_Total_Expesnes_LBP_PP.Text = Tlbp + CDbl(T_Total_Expesnes_LBP_PP.Text)


        T_Total_Expesnes_USD_PP.Text = Format(T_Total_Expesnes_USD_PP.Text, "Standard")
        T_Total_Expesnes_LBP_PP.Text = Format(T_Total_Expesnes_LBP_PP.Text, "Standard")

    End Sub

    ''' <summary>
    ''' Sums returned lines over the range, each net of its return's percentage discount, into
    ''' T_Total_Returns, or "0" when none. Load_Sales calls this and reads the box while it still
    ''' holds a raw number.
    ''' </summary>
    Sub Load_Returns()
        ' The discount is a percentage from the return header. For example, a line final price of
        ' 200 with discount 10 counts as 200 - 200 * 10 * 0.01 = 180.
        sql = "select sum(round((sd.final_price -(sd.final_price *sc.discount *0.01)),2))    from Order_return_details sd,Order_return SC where sc.return_number=sd.return_number and sd.delete_Flag='0' and sd.entry_date between @From_Date and @To_Date"
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From_Date", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To_Date", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlClient.SqlDataAdapter(cmd)

        Dim dt2 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt2)
        con.Close()
        DG_Temp.DataSource = dt2
        T_Total_Returns.Text = DG_Temp.Item(0, 0).Value.ToString
        If T_Total_Returns.Text = "" Then
            T_Total_Returns.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Computes gross sales net of order discounts, the discount amount, voucher sales and sales
    ''' after returns, then formats them. Load_Cost later reads T_Sales_After_Returns, so this must
    ''' run first.
    ''' </summary>
    Sub Load_Sales()

        ' Order lines are joined to orders on O_Date and to clients on C_ID. For a line with total
        ' 250, final 200 and order discount 10, net is 200 - 20 = 180 and the discount column is
        ' 20 + (250 - 200) = 70.
        sql = "select sum(round((od.final_price -(od.final_price *o.discount *0.01)),2)) ,sum(round((((od.final_price)* 0.01 * o.discount )+ (od.total_price-od.final_price) ),2)) as [DISCOUNTED AMOUNT] from Order_Main O, Order_Details OD,Clients C where  C.ID=O.C_ID and  OD.O_Date=O.O_Date and od.delete_flag='0' and o.delete_Flag='0' and  Od.O_Date between @From_Date and @To_Date"

        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From_Date", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To_Date", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlClient.SqlDataAdapter(cmd)

        Dim dt2 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt2)
        con.Close()
        DG_Temp.DataSource = dt2
        T_Sales_Gross_Sales.Text = DG_Temp.Item(0, 0).Value.ToString
        T_Sales_Discounts.Text = DG_Temp.Item(1, 0).Value.ToString
        If T_Sales_Discounts.Text = "" Then
            T_Sales_Discounts.Text = "0"
        End If

        If T_Sales_Gross_Sales.Text = "" Then
            T_Sales_Gross_Sales.Text = "0"
        End If

        ' Non-deleted voucher amounts in the range count as sales and are added to the gross
        ' figure.
        sql = "Select  sum(V.Amount) from  Vouchers V  where    v.delete_flag='0' And v.entry_date between @From_Date and @To_Date "
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From_Date", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To_Date", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlClient.SqlDataAdapter(cmd)

        Dim DtVohcers As New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DtVohcers)
        con.Close()
        DG_Temp.DataSource = DtVohcers

        ' The voucher sum is added only when it is not empty, so the gross figure keeps its own
        ' value when there are no vouchers.
        If DG_Temp.Item(0, 0).Value.ToString <> "" Then
            T_Sales_Gross_Sales.Text = CDbl(T_Sales_Gross_Sales.Text) + CDbl(DG_Temp.Item(0, 0).Value.ToString)
        End If

        ' Returns are loaded here so the subtraction below uses the unformatted returns total.
        Load_Returns()
        ' Any conversion error skips the rest of the block, leaving these boxes as raw,
        ' unformatted values.
        Try

            ' Both text operands are converted to numbers, so this subtracts. For example, "1500"
            ' - "200" gives 1300.
            T_Sales_After_Returns.Text = (T_Sales_Gross_Sales.Text - T_Total_Returns.Text)

            T_Total_Returns.Text = Format(T_Total_Returns.Text, "Standard")
            T_Sales_After_Returns.Text = Format(T_Sales_After_Returns.Text, "Standard")
            T_Sales_Gross_Sales.Text = Format(T_Sales_Gross_Sales.Text, "Standard")
            T_Sales_Discounts.Text = Format(T_Sales_Discounts.Text, "Standard")
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Sums supplier payments that are not cancelled, by method: CASH into the cash boxes and
    ''' CHEQUE into the cheque boxes.
    ''' </summary>
    Sub Load_Payment_Vouchers()

        ' The columns are LBP first and USD second, the reverse of the Expenses queries, which is
        ' why column 0 goes to the LBP box. Blank results are turned into "0" later by Load_Net.
        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Supplier_Payment_Details where  Cancel_flag is null and value_date between  @From_Date and @To_Date and Payment_Type='CASH'"
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From_Date", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To_Date", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlClient.SqlDataAdapter(cmd)

        Dim dt2 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt2)
        con.Close()
        DG_Temp.DataSource = dt2
        T_PMT_LBP_Cash.Text = DG_Temp.Item(0, 0).Value.ToString
        T_PMT_USD_Cash.Text = DG_Temp.Item(1, 0).Value.ToString


        T_PMT_USD_Cash.Text = Format(T_PMT_USD_Cash.Text, "Standard")
        T_PMT_LBP_Cash.Text = Format(T_PMT_LBP_Cash.Text, "Standard")

        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Supplier_Payment_Details where  Cancel_flag is null and  value_date between  @From_Date and @To_Date  and Payment_Type='CHEQUE'"
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From_Date", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To_Date", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlClient.SqlDataAdapter(cmd)

        Dim dt3 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt3)
        con.Close()
        DG_Temp.DataSource = dt3
        T_PMT_LBP_Cheques.Text = DG_Temp.Item(0, 0).Value.ToString
        T_PMT_USD_Cheques.Text = DG_Temp.Item(1, 0).Value.ToString


        T_PMT_USD_Cheques.Text = Format(T_PMT_USD_Cheques.Text, "Standard")
        T_PMT_LBP_Cheques.Text = Format(T_PMT_LBP_Cheques.Text, "Standard")
    End Sub

    ''' <summary>
    ''' Sums client payments that are not cancelled by type. CASH and RETURN go into the cash boxes,
    ''' CREDIT CARD into the Visa boxes and CHEQUES into the cheque boxes.
    ''' </summary>
    Sub Load_Receipt_Vouchers()
        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Payment_Details where  Cancel_flag is null and O_Date between  @From_Date and @To_Date   and Type='CASH'"
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From_Date", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To_Date", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlClient.SqlDataAdapter(cmd)

        Dim dt2 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt2)
        con.Close()
        DG_Temp.DataSource = dt2
        T_Total_LBP_Cash.Text = DG_Temp.Item(0, 0).Value.ToString
        T_Total_USD_Cash.Text = DG_Temp.Item(1, 0).Value.ToString

        ' RETURN payments are summed in LBP only and merged into the LBP cash total, not shown on
        ' their own.
        sql = " Select Sum(Amount_lbp) from Payment_Details where Cancel_flag is null and  O_Date between  @From_Date and @To_Date   and Type='RETURN'"
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From_Date", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To_Date", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlClient.SqlDataAdapter(cmd)

        Dim Dt_Re_Cash As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Dt_Re_Cash)
        con.Close()
        DG_Temp.DataSource = Dt_Re_Cash
        ' A blank or "0" returns sum leaves LBP cash as it is. Otherwise a blank LBP cash is set
        ' to "0" first so the addition can convert it.
        If DG_Temp.Item(0, 0).Value.ToString = "" Or DG_Temp.Item(0, 0).Value.ToString = "0" Then
        Else
            If T_Total_LBP_Cash.Text = "" Then T_Total_LBP_Cash.Text = "0"
            T_Total_LBP_Cash.Text = (T_Total_LBP_Cash.Text) + CDbl(DG_Temp.Item(0, 0).Value.ToString)
        End If

        T_Total_USD_Cash.Text = Format(T_Total_USD_Cash.Text, "Standard")
        T_Total_LBP_Cash.Text = Format(T_Total_LBP_Cash.Text, "Standard")

        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Payment_Details where Cancel_flag is null and   O_Date between  @From_Date and @To_Date   and Type='CREDIT CARD'"
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From_Date", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To_Date", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlClient.SqlDataAdapter(cmd)

        Dim dt4 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt4)
        con.Close()
        DG_Temp.DataSource = dt4
        T_Total_LBP_Visa.Text = DG_Temp.Item(0, 0).Value.ToString
        T_Total_USD_Visa.Text = DG_Temp.Item(1, 0).Value.ToString


        T_Total_USD_Visa.Text = Format(T_Total_USD_Visa.Text, "Standard")
        T_Total_LBP_Visa.Text = Format(T_Total_LBP_Visa.Text, "Standard")

        ' The type value here is 'CHEQUES', while supplier payments use 'CHEQUE'. Each string must
        ' match the values stored in its own table.
        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Payment_Details where Cancel_flag is null and  O_Date between  @From_Date and @To_Date   and Type='CHEQUES'"
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From_Date", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To_Date", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlClient.SqlDataAdapter(cmd)

        Dim dt5 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt5)
        con.Close()
        DG_Temp.DataSource = dt5
        T_Total_LBP_Cheques.Text = DG_Temp.Item(0, 0).Value.ToString
        T_Total_USD_Cheques.Text = DG_Temp.Item(1, 0).Value.ToString

        If T_Total_LBP_Cheques.Text = "" Then
            T_Total_LBP_Cheques.Text = "0"
        End If
        If T_Total_USD_Cheques.Text = "" Then
            T_Total_USD_Cheques.Text = "0"
        End If

        T_Total_USD_Cheques.Text = Format(T_Total_USD_Cheques.Text, "Standard")
        T_Total_LBP_Cheques.Text = Format(T_Total_LBP_Cheques.Text, "Standard")

    End Sub
    Sub Load_Adjustments()
        ' Supplier adjustments show their debits; supplier credits come from 'Account' adjustments
        ' and 'Supplier' credit notes. There is no delete flag filter, so every row in range counts.
        sql = " Select sum(Debit) from adjustments where ref='Supplier' and entry_date between @From_Date and @To_Date"
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From_Date", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To_Date", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlClient.SqlDataAdapter(cmd)

        Dim dt1 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt1)
        con.Close()
        DG_Temp.DataSource = dt1
        ' These four adjustment boxes are not defaulted to "0". A blank sum stays blank, and
        ' Load_Net does not read them.
        T_S_DR.Text = DG_Temp.Item(0, 0).Value.ToString
        T_S_DR.Text = Format(T_S_DR.Text, "Standard")

        sql = " Select sum(CREDIT) from adjustments where ref in ('Supplier','Account') and entry_date between @From_Date and @To_Date"
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From_Date", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To_Date", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlClient.SqlDataAdapter(cmd)

        Dim dt2 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt2)
        con.Close()
        DG_Temp.DataSource = dt2
        T_S_CR.Text = DG_Temp.Item(0, 0).Value.ToString
        T_S_CR.Text = Format(T_S_CR.Text, "Standard")

        sql = " Select sum(Debit) from adjustments where ref='Client' and entry_date between @From_Date and @To_Date"
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From_Date", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To_Date", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlClient.SqlDataAdapter(cmd)

        Dim dt_cl_db As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_cl_db)
        con.Close()
        DG_Temp.DataSource = dt_cl_db
        T_C_DR.Text = DG_Temp.Item(0, 0).Value.ToString
        T_C_DR.Text = Format(T_C_DR.Text, "Standard")

        sql = " Select sum(CREDIT) from adjustments where ref='Client' and entry_date between @From_Date and @To_Date"
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From_Date", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To_Date", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlClient.SqlDataAdapter(cmd)

        Dim dt_cl_cr As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_cl_cr)
        con.Close()
        DG_Temp.DataSource = dt_cl_cr
        T_C_CR.Text = DG_Temp.Item(0, 0).Value.ToString
        T_C_CR.Text = Format(T_C_CR.Text, "Standard")

    End Sub

    ''' <summary>
    ''' Runs every report section. Sales must come before cost, and net comes last because it reads
    ''' the revenue, repairs, receipt and payment boxes.
    ''' </summary>
    Private Sub B_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Search.Click
        ' When repairs are off, the repairs boxes are set to "0" because Load_Net parses
        ' T_Repairs_Total_Revenue with CDbl.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Repairs") = "True" Then
            Load_Repairs()
        Else
            T_Repairs_Total_Cost.Text = "0"
            T_Repairs_Total_Selling_Price.Text = "0"
            T_Repairs_Total_Revenue.Text = "0"
        End If


        Load_Expesnes()
        Load_Sales()
        Load_Cost()
        Load_Payment_Vouchers()
        Load_Receipt_Vouchers()
        Load_Adjustments()
        Load_Net()

    End Sub

    ''' <summary>
    ''' Turns blank receipt and payment boxes into "0", converts both currencies into one main
    ''' currency, and computes net revenue and net cash.
    ''' </summary>
    Sub Load_Net()
        If T_Total_USD_Cash.Text = "" Then
            T_Total_USD_Cash.Text = "0"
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

        ' In "Divide" mode LBP amounts are divided by the sell rate. For example, with USD cash
        ' 100, LBP cash 1,500,000 and a rate of 15,000, receipts are 100 + 100 = 200.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
            L_Net_Revenue.Text = "Net Revenue " & Frm_Main.Main_Currency_Label
            L_Net_Cash.Text = "Net Cash " & Frm_Main.Main_Currency_Label

            ' Division binds tighter than +, so only the LBP terms are divided by the rate.
            Total_RV = (CDbl(T_Total_USD_Cash.Text) + CDbl(T_Total_LBP_Cash.Text) / Frm_Main.LBP_RATE_SELL + CDbl(T_Total_USD_Visa.Text) + CDbl(T_Total_LBP_Visa.Text) / Frm_Main.LBP_RATE_SELL + CDbl(T_Total_USD_Cheques.Text) + CDbl(T_Total_LBP_Cheques.Text) / Frm_Main.LBP_RATE_SELL)
            Total_PV = (CDbl(T_PMT_USD_Cash.Text) + CDbl(T_PMT_LBP_Cash.Text) / Frm_Main.LBP_RATE_SELL + CDbl(T_PMT_USD_Cheques.Text) + CDbl(T_PMT_LBP_Cheques.Text) / Frm_Main.LBP_RATE_SELL)
        Else

            L_Net_Revenue.Text = "Net Revenue " & Frm_Main.Main_Currency_Label
            L_Net_Cash.Text = "Net Cash " & Frm_Main.Main_Currency_Label

            ' In any other mode USD amounts are multiplied by the rate. Using the same figures,
            ' 100 * 15,000 + 1,500,000 = 3,000,000.
            Total_RV = (CDbl(T_Total_USD_Cash.Text) * Frm_Main.LBP_RATE_SELL + CDbl(T_Total_LBP_Cash.Text) + CDbl(T_Total_USD_Visa.Text) * Frm_Main.LBP_RATE_SELL + CDbl(T_Total_LBP_Visa.Text) + CDbl(T_Total_USD_Cheques.Text) * Frm_Main.LBP_RATE_SELL + CDbl(T_Total_LBP_Cheques.Text))
            Total_PV = (CDbl(T_PMT_USD_Cash.Text) * Frm_Main.LBP_RATE_SELL + CDbl(T_PMT_LBP_Cash.Text) + CDbl(T_PMT_USD_Cheques.Text) * Frm_Main.LBP_RATE_SELL + CDbl(T_PMT_LBP_Cheques.Text))

        End If

        ' Net revenue is sales revenue from Load_Cost plus repairs revenue, rounded to two
        ' decimals. Both boxes must hold parseable text at this point.
        T_Net_Revenue.Text = CStr(Math.Round(CDbl(T_Revenues.Text) + CDbl(T_Repairs_Total_Revenue.Text), 2))
        ' Net cash is receipts minus supplier payments, both already in the main currency.
        T_Net_Cash.Text = CStr(Math.Round(CDbl(Total_RV) - CDbl(Total_PV), 2))
    End Sub

    ''' <summary>
    ''' Totals the cost and selling price of finished repair orders whose product rows are not
    ''' deleted, and sets revenue as their difference.
    ''' </summary>
    Sub Load_Repairs()
        sql = "select Sum(Total_Cost_Price), sum(Total_Selling_Price) from Product P, Clients C where Type='Repair Order' and C.ID = p.Client_ID and p.Entry_Date between @From_Date and @To_Date  and  p.delete_flag='0' and status ='Finished'"
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From_Date", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To_Date", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlClient.SqlDataAdapter(cmd)

        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        Try
            ' With no matching rows the sums are DBNull, so assigning them to Text throws. The
            ' catch then sets all three boxes to 0.
            T_Repairs_Total_Cost.Text = dt.Rows(0).ItemArray(0)
            T_Repairs_Total_Selling_Price.Text = dt.Rows(0).ItemArray(1)

            ' Math.Round without a digit count rounds to a whole number. For example, a selling
            ' price of 150.75 and a cost of 100.20 give 50.55, which rounds to 51.
            T_Repairs_Total_Revenue.Text = Math.Round(T_Repairs_Total_Selling_Price.Text - T_Repairs_Total_Cost.Text)
        Catch ex As Exception
            T_Repairs_Total_Cost.Text = 0
            T_Repairs_Total_Selling_Price.Text = 0
            T_Repairs_Total_Revenue.Text = Math.Round(T_Repairs_Total_Selling_Price.Text - T_Repairs_Total_Cost.Text)
        End Try

    End Sub

    ''' <summary>
    ''' Computes the cost of goods sold, subtracts the cost of returned lines, and derives revenue
    ''' and revenue percentage from T_Sales_After_Returns, which Load_Sales has already set.
    ''' </summary>
    Sub Load_Cost()
        ' The cost of each order line is its cost price times quantity, rounded per line before
        ' summing.
        sql = "select sum(round((od.Cost_Price * od.qty),2))  from Order_Main O, Order_Details OD,Clients C, Stock S where  S.id = od.Item_Id and C.ID=O.C_ID and  OD.O_Date=O.O_Date and od.delete_flag='0' and  Od.O_Date between @From_Date and @To_Date"
        cmd = New SqlClient.SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From_Date", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To_Date", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlClient.SqlDataAdapter(cmd)

        Dim dt2 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt2)
        con.Close()
        DG_Temp.DataSource = dt2
        T_Total_Cost.Text = DG_Temp.Item(0, 0).Value.ToString


        If T_Total_Cost.Text = "" Then
            T_Total_Cost.Text = "0"
        End If

        Try
            ' Returned quantities are priced at the cost of the original order line, found through
            ' OD_ID, and selected by the return's entry date.
            sql = "select sum(round((od.Cost_Price * ord.qty),2)) from Order_Main O,Order_Return_Details ord, Order_Details OD,Clients C,Order_Return Orr, Stock S where  od.item_Id = s.Id  and  orr.return_number=ord.return_number  and ord.OD_ID=od.id and C.ID=O.C_ID and  OD.O_Date=O.O_Date and od.delete_flag='0' and ord.delete_flag='0' and Orr.Entry_Date between @From_Date and @To_Date "
            cmd = New SqlClient.SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@From_Date", DTP_From.Text & " 00:00:00 AM")
            cmd.Parameters.AddWithValue("@To_Date", DTP_TO.Text & " 11:59:59 PM")
            adp = New SqlClient.SqlDataAdapter(cmd)

            Dim dt_return As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt_return)
            con.Close()
            DG_Temp.DataSource = dt_return

            ' When no returns fall in the range the sum is blank, CDbl("") throws, and the catch
            ' leaves the sales cost unchanged.
            T_Total_Cost.Text = (T_Total_Cost.Text) - CDbl(DG_Temp.Item(0, 0).Value.ToString)

        Catch ex As Exception

        End Try
        Try

            ' Revenue is sales after returns minus cost. If either value cannot be converted, the
            ' catch leaves the revenue and percentage boxes as they were.
            T_Revenues.Text = (T_Sales_After_Returns.Text - T_Total_Cost.Text)
            T_Total_Cost.Text = Format(T_Total_Cost.Text, "Standard")
            T_Revenues.Text = Format(T_Revenues.Text, "Standard")

            ' The percentage is revenue over sales after returns, and 0 when there are no sales.
            ' Example: revenue 25.40 and sales 100.60 give 25.40 / 100.60 * 100 = 25.25.
            If CDbl(T_Sales_After_Returns.Text) = 0 Then
                T_Revenue_Percentage.Text = "0"
            Else
                T_Revenue_Percentage.Text = CDbl(T_Revenues.Text) / CDbl(T_Sales_After_Returns.Text) * 100
            End If
            T_Revenue_Percentage.Text = Format(T_Revenue_Percentage.Text, "Standard")

        Catch ex As Exception

        End Try

    End Sub
    Private Sub T_Stock_Count_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub B_CLOSE_Click_1(sender As Object, e As EventArgs) Handles B_CLOSE.Click

        Me.Close()
    End Sub

    Private Sub Label23_Click(sender As Object, e As EventArgs)

    End Sub
End Class
