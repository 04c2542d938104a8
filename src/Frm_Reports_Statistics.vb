' Computes sales, returns, expenses, receipts and net figures for the chosen date range, shows
' them in text boxes, and can save them to a one-row table before opening a print form.
' B_Search_Click drives the work. It runs Load_Expesnes, then Load_Sales (which calls
' Load_Returns), then Load_Receipt_Vouchers. Each step reads text boxes filled by the earlier
' ones. All queries share the form-level sql, con, cmd and adp fields, and each one overwrites
' them. When Receiver is preset, the Load event runs everything by itself and closes the form.
Imports System.Data.SqlClient
Public Class Frm_Reports_Statistics
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    ''' <summary>
    ''' Set by the caller before the form loads. "SMS REPORT" or "EMAIL REPORT" makes the Load event
    ''' produce that output and close the form. Any other value leaves the form open for manual
    ''' searching.
    ''' </summary>
    Public Receiver As String
    Public frm As String


    Private Sub B_Close_Click(sender As Object, e As EventArgs)

        Me.Close()

    End Sub

    ''' <summary>
    ''' The connection is created here, so every query method depends on this event having run
    ''' first.
    ''' </summary>
    Private Sub Frm_Report_Statistics_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call SwitchLanguage(Me, Frm_Main.Default_Language)
        Call LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Item(0)

        ' Users whose access right text is "0" or "4" cannot change the range, so they only see
        ' the pickers' default dates.
        If Frm_Login.T_Access_Right.Text = "0" Or Frm_Login.T_Access_Right.Text = "4" Then
            DTP_From.Enabled = False
            DTP_TO.Enabled = False
        End If
        If Receiver = "SMS REPORT" Then
            B_Search_Click(Nothing, Nothing)
            If T_Expense_LBP.Text = "" Then
                T_Expense_LBP.Text = "0"
            End If
            If T_Sales_Gross_Sales.Text = "" Then
                T_Sales_Gross_Sales.Text = "0"
            End If

            If T_Revenue.Text = "" Then
                T_Revenue.Text = "0"

            End If
            ' After B_Search_Click, the expense box holds text already passed through the
            ' "Standard" format. The message therefore carries display text, not raw sums. Blank
            ' boxes were set to "0" just above so no line is empty.
            Dim B As String = T_Expense_LBP.Text
            Frm_End_Of_Day.SMS_BODY = "Total Sales:" & T_Sales_After_Returns.Text & vbNewLine & "Total Expenses:" & B & vbNewLine & _
                "Total Revenue:" & T_Revenue.Text
            Me.Close()

        ElseIf Receiver = "EMAIL REPORT" Then
            B_Search_Click(Nothing, Nothing)
            ' The caller's frm value and an "EMAIL" receiver are handed to Frm_Print_Stats before
            ' B_Print_Click shows it.
            Frm_Print_Stats.frm = frm
            Frm_Print_Stats.Receiver = "EMAIL"
            B_Print_Click(Nothing, Nothing)
            Me.Close()
        End If
    End Sub

    Sub Load_Expesnes()
        ' Both dates are passed as the pickers' plain text with no time added, unlike the other
        ' queries.
        sql = " select sum(Amount_USd)  from Expenses   where   value_date between @Date_From and @Date_To and delete_flag ='0'"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Date_From", Me.DTP_From.Text)
        cmd.Parameters.AddWithValue("@Date_To", DTP_TO.Text)
        Me.adp = New SqlDataAdapter(cmd)
        Dim dt_temp As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_temp)
        con.Close()
        DG_Temp.DataSource = dt_temp
        ' SUM over no matching rows yields a database null. Its ToString is empty, which the next
        ' check turns into "0".
        T_Expense_LBP.Text = DG_Temp.Item(0, 0).Value.ToString
        If T_Expense_LBP.Text = "" Then
            T_Expense_LBP.Text = "0"
        End If
        ' This value is formatted before Load_Sales subtracts it. That is why B_Search_Click must
        ' call Load_Expesnes first.
        T_Expense_LBP.Text = Format(T_Expense_LBP.Text, "Standard")

    End Sub


    Sub Load_Returns()
        ' Each return line's net value is final_price less the header discount percent. For
        ' example, 100 with discount 10 gives 100 − 10 = 90.
        sql = "select sum(round((sd.final_price -(sd.final_price *sc.discount *0.01)),2))    from Order_return_details sd,Order_return SC where sc.return_number=sd.return_number and sd.delete_flag='0' and sd.entry_date between @Date_From and @Date_To"

        cmd = New SqlCommand(sql, con)
        ' The end date gets " 11:59:59 PM" so rows stamped at any time on the last day fall inside
        ' the range.
        cmd.Parameters.AddWithValue("@Date_From", Me.DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@Date_To", Me.DTP_TO.Text & " 11:59:59 PM")
        Me.adp = New SqlDataAdapter(cmd)
        Dim dt_temp As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_temp)
        con.Close()
        DG_Temp.DataSource = dt_temp
        T_Total_Returns.Text = DG_Temp.Item(0, 0).Value.ToString
        If T_Total_Returns.Text = "" Then
            T_Total_Returns.Text = "0"
        End If

    End Sub

    Sub Load_Sales()
        ' The second column adds the percentage discount to the gap between total_price and
        ' final_price. For example, total 120, final 100 and discount 10 give 10 + 20 = 30.
        sql = "select sum(round((sd.final_price -(sd.final_price *sc.discount *0.01)),2)) ,sum(round((((sd.final_price)* 0.01 * sc.discount )+ (sd.total_price-sd.final_price) ),2)) as [DISCOUNTED AMOUNT]   from Order_details sd,Order_Main SC where  sc.O_Date=sd.O_Date  and sd.O_date between @Date_From and @Date_To"

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Date_From", Me.DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@Date_To", Me.DTP_TO.Text & " 11:59:59 PM")
        Me.adp = New SqlDataAdapter(cmd)
        Dim dt_temp As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_temp)
        con.Close()
        DG_Temp.DataSource = dt_temp
        T_Sales_Gross_Sales.Text = DG_Temp.Item(0, 0).Value.ToString
        T_Sales_Discounts.Text = DG_Temp.Item(1, 0).Value.ToString

        If T_Sales_Gross_Sales.Text = "" Then
            T_Sales_Gross_Sales.Text = "0"
        End If
        If T_Sales_Discounts.Text = "" Then
            T_Sales_Discounts.Text = "0"
        End If
        ' Returns must load before the subtraction below reads T_Total_Returns.
        Load_Returns()


        Try

            ' Sales after returns is gross minus returns, for example 1000 − 90 = 910. Revenue
            ' then subtracts expenses, for example 910 − 120 = 790.
            T_Sales_After_Returns.Text = CDbl(T_Sales_Gross_Sales.Text) - CDbl(T_Total_Returns.Text)

            T_Revenue.Text = CDbl(T_Sales_After_Returns.Text) - CDbl(T_Expense_LBP.Text)

            T_Total_Returns.Text = Format(T_Total_Returns.Text, "Standard")
            T_Sales_After_Returns.Text = Format(T_Sales_After_Returns.Text, "Standard")
            T_Sales_Gross_Sales.Text = Format(T_Sales_Gross_Sales.Text, "Standard")
            T_Sales_Discounts.Text = Format(T_Sales_Discounts.Text, "Standard")


            T_Revenue.Text = Format(T_Revenue.Text, "Standard")


        Catch

        End Try

    End Sub

    Sub Load_Payment_Vouchers()

    End Sub

    Sub Load_Receipt_Vouchers()

        ' The same range is queried twice, once for CASH rows and once for CREDIT CARD rows. Each
        ' result goes to its own box.
        sql = " Select Sum(Amount_USD) from Payment_Details where O_Date between  @Date_From and @Date_To   and Type='CASH'  "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Date_From", Me.DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@Date_To", Me.DTP_TO.Text & " 11:59:59 PM")
        Me.adp = New SqlDataAdapter(cmd)
        Dim dt_temp As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_temp)
        con.Close()
        DG_Temp.DataSource = dt_temp
        T_Total_LBP_Cash.Text = DG_Temp.Item(0, 0).Value.ToString


        sql = " Select Sum(Amount_USD) from Payment_Details where O_Date between  @Date_From and @Date_To   and Type='CREDIT CARD'  "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Date_From", Me.DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@Date_To", Me.DTP_TO.Text & " 11:59:59 PM")
        Me.adp = New SqlDataAdapter(cmd)
        Dim dt_temp1 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_temp1)
        con.Close()
        DG_Temp.DataSource = dt_temp1
        T_Total_LBP_Visa.Text = DG_Temp.Item(0, 0).Value.ToString
        ' Only the cash total is formatted here. The card total keeps its raw text, which is empty
        ' when no rows match.
        T_Total_LBP_Cash.Text = Format(T_Total_LBP_Cash.Text, "Standard")
    End Sub

    Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click


        Load_Expesnes()
        Load_Sales()
        Load_Receipt_Vouchers()
        If T_Total_LBP_Cash.Text = "" Then
            T_Total_LBP_Cash.Text = "0"

        End If
        ' Net cash is cash receipts minus expenses, for example 500 − 120 = 380. The cash box was
        ' set to "0" just above so CDbl has a number to read.
        T_Total_Cash.Text = CDbl(T_Total_LBP_Cash.Text) - CDbl(T_Expense_LBP.Text)

    End Sub

    Private Sub Label23_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub B_CLOSE_Click_1(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub B_Print_Click(sender As Object, e As EventArgs) Handles B_Print.Click
        '### HERE NO REPORT. I CREATE A TABLE AND FILL THAT TABLE WITH THE CALCULATION OF Z. AS A SIMPLE REPORT

        sql = " delete Z_stats"
        cmd = New SqlCommand(sql, con)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        sql = "insert into Z_stats (Date_From, Date_To, Sales, Discount, Sales_Returns, Sales_After_Returns,  RV_Cash_USD,  RV_Credit_Card_USD,  Expenses_USD,Revenue,Revenue_Perc) " & _
            "values (@Date_From,@Date_To,@Sales,@Discount,@Sales_Returns,@Sales_After_Returns,@RV_Cash_USD,@RV_Credit_Card_USD,@Expenses_USD,@Revenue,@Revenue_Perc)"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Date_From", DTP_From.Text)
        cmd.Parameters.AddWithValue("@Date_To", DTP_TO.Text)
        cmd.Parameters.AddWithValue("@Sales", T_Sales_Gross_Sales.Text)
        cmd.Parameters.AddWithValue("@Discount", T_Sales_Discounts.Text)
        cmd.Parameters.AddWithValue("@Sales_Returns", T_Total_Returns.Text)
        cmd.Parameters.AddWithValue("@Sales_After_Returns", T_Sales_After_Returns.Text)
        cmd.Parameters.AddWithValue("@RV_Cash_USD", T_Total_LBP_Cash.Text)
        cmd.Parameters.AddWithValue("@RV_Credit_Card_USD", T_Total_LBP_Visa.Text)
        cmd.Parameters.AddWithValue("@Expenses_USD", T_Expense_LBP.Text)
        cmd.Parameters.AddWithValue("@Revenue", T_Revenue.Text)
        ' The net cash figure from T_Total_Cash is stored in the Revenue_Perc column.
        cmd.Parameters.AddWithValue("@Revenue_Perc", T_Total_Cash.Text)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        ' The print form is shown only after the row has been written and the connection closed.
        Frm_Print_Stats.Show()

    End Sub

End Class
