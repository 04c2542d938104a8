' Builds a receivables report that lists rows from Payment_Details (RV), Supplier_Payment_Details
' (PV) and Client_PV_Details (C PV), either for a picked date range or for the operation day set
' on Frm_Main, and totals cash, card and cheque amounts in two currencies. Each Load_ method
' rebinds DG_Details, then runs a chain of SUM queries through the shared connection and the
' scratch grid DG_Temp, and leaves every total as text in the T_Total_ boxes. Cal_total_money
' reads those boxes to build Total_Money. Print_Report copies the grid rows and the totals into
' Z_Receivables and then opens a print form. The expected order is a load, then Cal_total_money,
' then Print_Report, and the Export path in the Load handler runs all three and then closes the
' form.
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Reports_Receivables_Date_Range
    ''' <summary>
    ''' Holds the SQL text of the query being built. It is overwritten before every command, so its
    ''' value is only meaningful between an assignment and the New SqlCommand that follows it.
    ''' </summary>
    Dim sql As String
    ''' <summary>
    ''' One connection is shared by every query in the form and is opened and closed around each
    ''' command, so no method leaves it open on its normal path.
    ''' </summary>
    Dim con As SqlConnection
    ''' <summary>
    ''' cmd and adp are rebuilt for every query. Add_Date_Parameters and
    ''' Add_Operation_Day_Parameters add to whatever cmd currently refers to, so they must run after
    ''' the New SqlCommand for the query they belong to.
    ''' </summary>
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Set by the caller before the form loads. The value "Export" makes the Load handler build,
    ''' total and print the operation-day report without user input, and it makes Print_Report route
    ''' the print form to its email path.
    ''' </summary>
    Public Receiver As String
    ''' <summary>
    ''' Frm and Operation_Day are not read by the queries here. Print_Report only passes them on to
    ''' the print form on the Export path.
    ''' </summary>
    Public Frm As String
    Public Operation_Day As String
    ''' <summary>
    ''' Kept as a String even though Cal_total_money computes it as a Double, so each step converts
    ''' back and forth implicitly. It stays Nothing until Cal_total_money runs, which Print_Report
    ''' handles with If(Total_Money, "").
    ''' </summary>
    Public Total_Money As String
    ''' <summary>
    ''' Sets up language, layout, the connection, the date-picker access and the currency labels
    ''' before anything is queried. The Export branch runs last because it needs the connection
    ''' created here.
    ''' </summary>
    Private Sub Frm_Reports_Receivables_Date_Range_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)

        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        ' Item(0) takes the first appSettings entry by position, so the connection string must
        ' stay the first key in the configuration file. Adding a key above it would hand a
        ' different value to SqlConnection.
        con.ConnectionString = ConfigurationManager.AppSettings.Item(0) 'CONNECTION STRING
        ' For the access-right values "0" and "4", both date pickers are disabled. Searches then
        ' run on whatever dates the pickers start with, and the user cannot change the range.
        If Frm_Login.T_Access_Right.Text = "0" Or Frm_Login.T_Access_Right.Text = "4" Then
            DTP_From.Enabled = False
            DTP_TO.Enabled = False
        End If

        L_CASH_Main.Text = "Total " + Frm_Main.Main_Currency_Label
        ' A secondary label of "-" means no second currency is shown. The panel is hidden here,
        ' and the Load_ methods hide the matching grid columns when they bind.
        If Frm_Main.Secondary_Currency_Label = "-" Then
            P_Secondary.Visible = False
        Else
            L_Cash_Secondary.Text = "Total " + Frm_Main.Secondary_Currency_Label
        End If

        ' On the Export path the operation-day data is loaded, totalled and printed in one pass,
        ' and the form closes. Print_Report's email routing depends on Receiver still being
        ' "Export" when it runs.
        If Receiver = "Export" Then
            Load_All_Export()
            Cal_total_money()
            Print_Report()
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Fills the grid and every total for the operation day and order ID taken from Frm_Main,
    ''' rather than for a date range. The total logic matches Load_All, step for step.
    ''' </summary>
    Sub Load_All_Export()

        If (ConfigurationManager.AppSettings.Item("Currency Control") = "Divide") Then

            sql = "Select 'RV' as [RV/PV],c.name ,Receipt_Number, O_Date as [Date]," _
                    & "Amount_LBP, Amount_USD, Exchange_Rate,Total_Amount,Type,Cheque_Number, Bank,Cash_Date,sd.id from Payment_Details SD,Clients C where Cancel_flag is null and SD.C_ID= C.ID and operation_Day=@Operation_Day and  operation_Day_order_ID=@Operation_Day_Order_ID  " _
                    & "  Union ALL  Select 'PV',s.NAME,Receipt_Number, Value_Date,Amount_LBP*(-1), Amount_USD*(-1), Currency_Rate,(Amount_Lbp*Currency_Rate + Amount_USD) *(-1),Payment_Type,Bank_Number, Bank,Cash_Date,sd.id " _
                    & "from Supplier_Payment_Details SD,Suppliers S where Cancel_flag is null and SD.S_ID= S.ID and  operation_Day=@Operation_Day and  operation_Day_order_ID=@Operation_Day_Order_ID  " _
                    & " order by sd.ID asc"
        Else
            sql = "Select 'RV' as [RV/PV],c.name ,Receipt_Number, O_Date as [Date]," _
                    & "Amount_LBP, Amount_USD, Exchange_Rate,Total_Amount,Type,Cheque_Number, Bank,Cash_Date,sd.id from Payment_Details SD,Clients C where Cancel_flag is null and SD.C_ID= C.ID and operation_Day=@Operation_Day and  operation_Day_order_ID=@Operation_Day_Order_ID  " _
                    & "  Union ALL  Select 'PV',s.NAME,Receipt_Number, Value_Date,Amount_LBP*(-1), Amount_USD*(-1), Currency_Rate,(Amount_USD/Currency_Rate + Amount_LBP)*(-1),Payment_Type,Bank_Number, Bank,Cash_Date,sd.id " _
                    & "from Supplier_Payment_Details SD,Suppliers S where Cancel_flag is null and SD.S_ID= S.ID and  operation_Day=@Operation_Day and  operation_Day_order_ID=@Operation_Day_Order_ID  " _
                    & " order by sd.ID asc"
        End If


        ' The sql assigned here replaces the one built above. Columns come out as RV/PV, name,
        ' receipt, date, main amount, second amount, rate, total, type, cheque, bank, cash date
        ' and id, so Print_Report can read them by index. In this "Divide" form a payment's total
        ' is Amount_Lbp / Currency_Rate + Amount_USD, negated. For example, 180000 / 90000 + 10 =
        ' 12, shown as -12. RV rows keep their stored Total_Amount.
        If (ConfigurationManager.AppSettings.Item("Currency Control") = "Divide") Then
            sql = "Select 'RV' as [RV/PV],c.name ,Receipt_Number, O_Date as [Date]," + vbNewLine _
         & "Amount_USD as [ Amount_" + Frm_Main.Main_Currency_Label + " ]," + vbNewLine _
         & "Amount_LBP as [ Amount_" + Frm_Main.Secondary_Currency_Label + " ]," + vbNewLine _
         & "Exchange_Rate,Total_Amount," + vbNewLine _
         & "Type,Cheque_Number, Bank,Cash_Date,sd.id from Payment_Details SD,Clients C " + vbNewLine _
         & "where Cancel_flag is null and SD.C_ID= C.ID " + vbNewLine _
         & "and operation_Day=@Operation_Day and  operation_Day_order_ID=@Operation_Day_Order_ID " + vbNewLine _
         & "            Union ALL  Select 'PV',s.NAME,Receipt_Number, Value_Date," + vbNewLine _
         & "             Amount_USD*(-1) as [ Amount_" + Frm_Main.Main_Currency_Label + " ]," + vbNewLine _
         & "           Amount_LBP*(-1) as [ Amount_" + Frm_Main.Secondary_Currency_Label + " ],          " + vbNewLine _
         & "           Currency_Rate,(Amount_Lbp/Currency_Rate + Amount_USD) *(-1)," + vbNewLine _
         & "           Payment_Type,Bank_Number, Bank,Cash_Date,sd.id " + vbNewLine _
         & "           from Supplier_Payment_Details SD,Suppliers S where Cancel_flag is null " + vbNewLine _
         & "           and SD.S_ID= S.ID " + vbNewLine _
         & "           and operation_Day=@Operation_Day and  operation_Day_order_ID=@Operation_Day_Order_ID " + vbNewLine _
         & "            Union ALL  Select 'C PV',s.NAME,Receipt_Number, Value_Date," + vbNewLine _
         & "           Amount_USD*(-1)as [ Amount_" + Frm_Main.Main_Currency_Label + " ]," + vbNewLine _
         & "           Amount_LBP*(-1) as [ Amount_" + Frm_Main.Secondary_Currency_Label + " ]," + vbNewLine _
         & "           Currency_Rate,(Amount_Lbp/Currency_Rate + Amount_USD) *(-1)," + vbNewLine _
         & "           Payment_Type,Bank_Number, Bank,Cash_Date,sd.id" + vbNewLine _
         & "           from Client_PV_Details SD,Clients S where Cancel_flag is null and SD.C_ID= S.ID " + vbNewLine _
         & "          and operation_Day=@Operation_Day and  operation_Day_order_ID=@Operation_Day_Order_ID " + vbNewLine _
         & "               order by sd.ID asc"
        Else

            ' For any Currency Control other than "Divide", a payment's total is Amount_Lbp *
            ' Currency_Rate + Amount_USD, negated. For example, 20 * 1.5 + 10 = 40, shown as -40.
            ' UNION ALL keeps duplicate rows, and ORDER BY id sorts the three sources together, so
            ' RV and PV rows interleave by their own table ids.
            sql = "Select 'RV' as [RV/PV],c.name ,Receipt_Number, O_Date as [Date]," + vbNewLine _
         & "Amount_USD as [ Amount_" + Frm_Main.Main_Currency_Label + " ]," + vbNewLine _
         & "Amount_LBP as [ Amount_" + Frm_Main.Secondary_Currency_Label + " ]," + vbNewLine _
         & "Exchange_Rate,Total_Amount," + vbNewLine _
         & "Type,Cheque_Number, Bank,Cash_Date,sd.id from Payment_Details SD,Clients C " + vbNewLine _
         & "where Cancel_flag is null and SD.C_ID= C.ID " + vbNewLine _
         & "and operation_Day=@Operation_Day and  operation_Day_order_ID=@Operation_Day_Order_ID " + vbNewLine _
         & "          Union ALL  Select 'PV',s.NAME,Receipt_Number, Value_Date," + vbNewLine _
         & "           Amount_USD*(-1) as [ Amount_" + Frm_Main.Main_Currency_Label + " ]," + vbNewLine _
         & "           Amount_LBP*(-1) as [ Amount_" + Frm_Main.Secondary_Currency_Label + " ], " + vbNewLine _
         & "            Currency_Rate,(Amount_Lbp*Currency_Rate + Amount_USD) *(-1)," + vbNewLine _
         & "           Payment_Type,Bank_Number, Bank,Cash_Date,sd.id " + vbNewLine _
         & "           from Supplier_Payment_Details SD,Suppliers S where Cancel_flag is null " + vbNewLine _
         & "           and SD.S_ID= S.ID " + vbNewLine _
         & "     and operation_Day=@Operation_Day and  operation_Day_order_ID=@Operation_Day_Order_ID " + vbNewLine _
         & "            Union ALL  Select 'C PV',s.NAME,Receipt_Number, Value_Date," + vbNewLine _
         & "          Amount_USD*(-1)as [ Amount_" + Frm_Main.Main_Currency_Label + " ]," + vbNewLine _
         & "           Amount_LBP*(-1) as [ Amount_" + Frm_Main.Secondary_Currency_Label + " ]," + vbNewLine _
         & "            Currency_Rate,(Amount_Lbp*Currency_Rate + Amount_USD) *(-1)," + vbNewLine _
         & "           Payment_Type,Bank_Number, Bank,Cash_Date,sd.id" + vbNewLine _
         & "           from Client_PV_Details SD,Clients S where Cancel_flag is null and SD.C_ID= S.ID " + vbNewLine _
         & "           and operation_Day=@Operation_Day and  operation_Day_order_ID=@Operation_Day_Order_ID " + vbNewLine _
         & "               order by sd.ID asc"
        End If

        ' The parameters must be added after this New SqlCommand. Adding them earlier would attach
        ' them to the previous command.
        cmd = New SqlCommand(sql, con)
        Add_Operation_Day_Parameters()
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Details.DataSource = dt
        ' Two-decimal format for the main amount, the second amount and the total: columns 4, 5
        ' and 7 in this layout.
        DG_Details.Columns(5).DefaultCellStyle.Format = "N2"
        DG_Details.Columns(4).DefaultCellStyle.Format = "N2"
        DG_Details.Columns(7).DefaultCellStyle.Format = "N2"
        ' Starts the cash totals with the sums of CASH receipts. SUM over no matching rows returns
        ' NULL, which reaches the grid as DBNull. Its ToString is "", and the checks below turn
        ' that into "0" so CDbl can read it later.
        sql = " Select sum(Amount_Lbp),Sum(Amount_USD)from Payment_Details where Cancel_flag is null and operation_Day=@Operation_Day and  operation_Day_order_ID=@Operation_Day_Order_ID   and Type='CASH'"
        cmd = New SqlCommand(sql, con)
        Add_Operation_Day_Parameters()
        adp = New SqlDataAdapter(cmd)
        Dim dt_temp As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_temp)
        con.Close()
        DG_Temp.DataSource = dt_temp
        ' DG_Temp serves only as a scratch grid for reading single-row results. Item takes column
        ' first and row second, so (0, 0) is the first sum and (1, 0) the second.
        T_Total_LBP_Cash.Text = DG_Temp.Item(0, 0).Value.ToString
        T_Total_Main_Cash.Text = DG_Temp.Item(1, 0).Value.ToString

        If T_Total_LBP_Cash.Text = "" Then
            T_Total_LBP_Cash.Text = "0"
        End If

        If T_Total_Main_Cash.Text = "" Then
            T_Total_Main_Cash.Text = "0"
        End If

        ' RETURN rows are added to the cash in one currency only. "Multiply" adds their LBP sum to
        ' the LBP cash, and "Divide" adds their USD sum to the main cash. With any other setting,
        ' returns are left out.
        If (ConfigurationManager.AppSettings.Item("Currency Control") = "Multiply") Then
            sql = " Select sum(Amount_Lbp) from Payment_Details where Cancel_flag is null and operation_Day=@Operation_Day and  operation_Day_order_ID=@Operation_Day_Order_ID   and Type='RETURN'"
            cmd = New SqlCommand(sql, con)
            Add_Operation_Day_Parameters()
            adp = New SqlDataAdapter(cmd)
            Dim dt_temp_Return_LBP As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt_temp_Return_LBP)
            con.Close()
            DG_Temp.DataSource = dt_temp_Return_LBP
            Dim T_Total_LBP_Cash_Returns As String = DG_Temp.Item(0, 0).Value.ToString
            If T_Total_LBP_Cash_Returns = "" Then
                T_Total_LBP_Cash_Returns = "0"
            End If
            ' CDbl adds the two numbers, and the Double is written back into Text by implicit
            ' conversion. For example, "1500" plus "250" gives "1750".
            T_Total_LBP_Cash.Text = CDbl(T_Total_LBP_Cash.Text) + CDbl(T_Total_LBP_Cash_Returns)

        ElseIf (ConfigurationManager.AppSettings.Item("Currency Control") = "Divide") Then
            sql = " Select sum(Amount_USD) from Payment_Details where Cancel_flag is null and operation_Day=@Operation_Day and  operation_Day_order_ID=@Operation_Day_Order_ID   and Type='RETURN'"
            cmd = New SqlCommand(sql, con)
            Add_Operation_Day_Parameters()
            adp = New SqlDataAdapter(cmd)
            Dim dt_temp_Return_USD As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt_temp_Return_USD)
            con.Close()
            DG_Temp.DataSource = dt_temp_Return_USD
            Dim T_Total_Main_Cash_Returns As String = DG_Temp.Item(0, 0).Value.ToString
            If T_Total_Main_Cash_Returns = "" Then
                T_Total_Main_Cash_Returns = "0"
            End If
            T_Total_Main_Cash.Text = CDbl(T_Total_Main_Cash.Text) + CDbl(T_Total_Main_Cash_Returns)
        End If


        ' ---------------------------CREDIT CART--------------------------------------------

        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Payment_Details where Cancel_flag is null and operation_Day=@Operation_Day and  operation_Day_order_ID=@Operation_Day_Order_ID   and Type='CREDIT CARD'"
        ' The card totals come only from receipts. Nothing is deducted from them, so they are
        ' formatted right after the empty-to-zero checks.
        cmd = New SqlCommand(sql, con)
        Add_Operation_Day_Parameters()
        adp = New SqlDataAdapter(cmd)
        Dim dt_temp_Visa As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_temp_Visa)
        con.Close()
        DG_Temp.DataSource = dt_temp_Visa
        T_Total_LBP_Visa.Text = DG_Temp.Item(0, 0).Value.ToString
        T_Total_USD_Visa.Text = DG_Temp.Item(1, 0).Value.ToString
        If T_Total_LBP_Visa.Text = "" Then
            T_Total_LBP_Visa.Text = "0"
        End If
        If T_Total_USD_Visa.Text = "" Then
            T_Total_USD_Visa.Text = "0"
        End If

        T_Total_USD_Visa.Text = Format(T_Total_USD_Visa.Text, "Standard")
        T_Total_LBP_Visa.Text = Format(T_Total_LBP_Visa.Text, "Standard")


        ' ---------------------------CHEQUES--------------------------------------------

        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Payment_Details where Cancel_flag is null and operation_Day=@Operation_Day and  operation_Day_order_ID=@Operation_Day_Order_ID   and Type='CHEQUES'"
        ' Receipts are matched on the type text 'CHEQUES', while the payment tables further down
        ' are matched on 'CHEQUE'. Each literal has to equal what its own table stores, or that
        ' sum comes back empty.
        cmd = New SqlCommand(sql, con)
        Add_Operation_Day_Parameters()
        adp = New SqlDataAdapter(cmd)
        Dim dt_temp_CHEQUES As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_temp_CHEQUES)
        con.Close()
        DG_Temp.DataSource = dt_temp_CHEQUES
        T_Total_LBP_Cheques.Text = DG_Temp.Item(0, 0).Value.ToString
        T_Total_USD_Cheques.Text = DG_Temp.Item(1, 0).Value.ToString
        If T_Total_LBP_Cheques.Text = "" Then
            T_Total_LBP_Cheques.Text = "0"
        End If
        If T_Total_USD_Cheques.Text = "" Then
            T_Total_USD_Cheques.Text = "0"
        End If

        '  Get  Suppliers Payments 

        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Supplier_Payment_Details where 1=1 " _
        & "and Cancel_flag is null and operation_Day=@Operation_Day and  operation_Day_order_ID=@Operation_Day_Order_ID " _
        & " and Payment_Type='CASH'"
        ' Cash paid to suppliers over the same operation day is taken off the cash totals, so the
        ' cash boxes end up as net cash.
        cmd = New SqlCommand(sql, con)
        Add_Operation_Day_Parameters()
        adp = New SqlDataAdapter(cmd)
        Dim dt_temp_Suppliers As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_temp_Suppliers)
        con.Close()
        DG_Temp.DataSource = dt_temp_Suppliers

        ' The deduction runs only when the sum is not empty, so a day with no supplier cash
        ' payments leaves the totals as they were. For example, with 500 main cash, 20 returns and
        ' 100 paid out, the result is 520 - 100 = 420.
        If DG_Temp.Item(0, 0).Value.ToString <> "" Then T_Total_LBP_Cash.Text = CDbl(T_Total_LBP_Cash.Text) - CDbl(DG_Temp.Item(0, 0).Value.ToString)
        If DG_Temp.Item(1, 0).Value.ToString <> "" Then T_Total_Main_Cash.Text = CDbl(T_Total_Main_Cash.Text) - CDbl(DG_Temp.Item(1, 0).Value.ToString)


        ' Customer cash refunds are taken off customer cash in the same way.
        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Client_PV_Details where Cancel_flag is null and operation_Day=@Operation_Day and  operation_Day_order_ID=@Operation_Day_Order_ID " _
        & " and Payment_Type='CASH'"
        ' Reads the client PV cash sums with the same operation-day parameters. They come off the
        ' totals in the same way as supplier cash, so 420 - 30 = 390 if 30 was paid back to
        ' clients.
        cmd = New SqlCommand(sql, con)
        Add_Operation_Day_Parameters()
        adp = New SqlDataAdapter(cmd)
        Dim DT_Clients_PV As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DT_Clients_PV)
        con.Close()
        DG_Temp.DataSource = DT_Clients_PV
        If DG_Temp.Item(0, 0).Value.ToString <> "" Then T_Total_LBP_Cash.Text = CDbl(T_Total_LBP_Cash.Text) - CDbl(DG_Temp.Item(0, 0).Value.ToString)
        If DG_Temp.Item(1, 0).Value.ToString <> "" Then T_Total_Main_Cash.Text = CDbl(T_Total_Main_Cash.Text) - CDbl(DG_Temp.Item(1, 0).Value.ToString)

        ' Formatting runs only after both deductions, because each subtraction above reads the
        ' boxes back with CDbl. Cal_total_money reads them once more afterwards.
        T_Total_Main_Cash.Text = Format(T_Total_Main_Cash.Text, "Standard")
        T_Total_LBP_Cash.Text = Format(T_Total_LBP_Cash.Text, "Standard")

        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Supplier_Payment_Details where Cancel_flag is null and operation_Day=@Operation_Day and  operation_Day_order_ID=@Operation_Day_Order_ID " _
                & " and Payment_Type='CHEQUE'"
        ' The cheque totals are reduced by the supplier cheques and then by the client PV cheques,
        ' each using the same skip-when-empty rule as the cash deductions.
        cmd = New SqlCommand(sql, con)
        Add_Operation_Day_Parameters()
        adp = New SqlDataAdapter(cmd)
        Dim dt_temp_Cheque As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_temp_Cheque)
        con.Close()
        DG_Temp.DataSource = dt_temp_Cheque
        If DG_Temp.Item(0, 0).Value.ToString <> "" Then T_Total_LBP_Cheques.Text = CDbl(T_Total_LBP_Cheques.Text) - CDbl(DG_Temp.Item(0, 0).Value.ToString)
        If DG_Temp.Item(1, 0).Value.ToString <> "" Then T_Total_USD_Cheques.Text = CDbl(T_Total_USD_Cheques.Text) - CDbl(DG_Temp.Item(1, 0).Value.ToString)
        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Client_PV_Details where Cancel_flag is null and operation_Day=@Operation_Day and  operation_Day_order_ID=@Operation_Day_Order_ID " _
                & " and Payment_Type='CHEQUE'"
        cmd = New SqlCommand(sql, con)
        Add_Operation_Day_Parameters()
        adp = New SqlDataAdapter(cmd)
        Dim DT_Clients_PV_Cheque As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DT_Clients_PV_Cheque)
        con.Close()
        DG_Temp.DataSource = DT_Clients_PV_Cheque
        If DG_Temp.Item(0, 0).Value.ToString <> "" Then T_Total_LBP_Cheques.Text = CDbl(T_Total_LBP_Cheques.Text) - CDbl(DG_Temp.Item(0, 0).Value.ToString)
        If DG_Temp.Item(1, 0).Value.ToString <> "" Then T_Total_USD_Cheques.Text = CDbl(T_Total_USD_Cheques.Text) - CDbl(DG_Temp.Item(1, 0).Value.ToString)
        ' The cheque boxes are formatted only once both cheque deductions are done.
        T_Total_USD_Cheques.Text = Format(T_Total_USD_Cheques.Text, "Standard")
        T_Total_LBP_Cheques.Text = Format(T_Total_LBP_Cheques.Text, "Standard")

    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' The radio buttons pick which rows go into the grid: RV only, PV only, or all. Every branch
    ''' then recomputes Total_Money, so the total box always follows the latest load.
    ''' </summary>
    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        If RB_RV.Checked Then
            Load_RV()
            Cal_total_money()
        ElseIf RB_PV.Checked Then
            Load_PV()
            Cal_total_money()
        Else
            Load_All()
            Cal_total_money()
        End If

    End Sub
    ''' <summary>
    ''' Adds the main-currency cash and card totals, then converts the second-currency cash and card
    ''' totals using Frm_Main.LBP_RATE_SELL and adds them too. Cheque totals are not part of this
    ''' sum. The text boxes must hold numbers CDbl can read, which is why every Load_ method writes
    ''' "0" instead of an empty sum.
    ''' </summary>
    Sub Cal_total_money()
        Total_Money = CDbl(T_Total_Main_Cash.Text) + CDbl(T_Total_USD_Visa.Text)

        If (ConfigurationManager.AppSettings.Item("Currency Control") = "Divide") Then
            ' Under "Divide", second-currency amounts are divided by the rate. For example, 390
            ' cash + 50 card + 900000 / 90000 + 0 / 90000 = 450.
            Total_Money = CDbl(Total_Money) + (CDbl(T_Total_LBP_Cash.Text) / Frm_Main.LBP_RATE_SELL) + (CDbl(T_Total_LBP_Visa.Text) / Frm_Main.LBP_RATE_SELL)
        Else
            ' For any other setting, second-currency amounts are multiplied by the rate. For
            ' example, 390 + 50 + 20 * 1.5 + 0 * 1.5 = 470.
            Total_Money = CDbl(Total_Money) + (CDbl(T_Total_LBP_Cash.Text) * Frm_Main.LBP_RATE_SELL) + (CDbl(T_Total_LBP_Visa.Text) * Frm_Main.LBP_RATE_SELL)

        End If
        ' The Double is stored back in the String field and shown in T_TOTAL_MONEY. Print_Report
        ' later sends that same string with every inserted row.
        T_TOTAL_MONEY.Text = Total_Money
    End Sub
    ''' <summary>
    ''' Loads all three row sources for the date range in the pickers. Receipts are filtered on
    ''' O_Date and both payment tables on value_date. The totals then follow the same steps as
    ''' Load_All_Export: receipt cash plus returns, card, cheques, minus supplier and client PV cash
    ''' and cheques.
    ''' </summary>
    Sub Load_All()

        If (ConfigurationManager.AppSettings.Item("Currency Control") = "Divide") Then
            ' The column layout and the "Divide" total formula are the same as in Load_All_Export.
            ' Only the WHERE clauses differ, using the @From and @To dates.
            sql = "Select 'RV' as [RV/PV],c.name ,Receipt_Number, O_Date as [Date]," + vbNewLine _
           & "Amount_USD as [ Amount_" + Frm_Main.Main_Currency_Label + " ]," + vbNewLine _
           & "Amount_LBP as [ Amount_" + Frm_Main.Secondary_Currency_Label + " ]," + vbNewLine _
           & "Exchange_Rate,Total_Amount," + vbNewLine _
           & "Type,Cheque_Number, Bank,Cash_Date,sd.id from Payment_Details SD,Clients C " + vbNewLine _
           & "where Cancel_flag is null and SD.C_ID= C.ID and O_Date between  @From and @To " _
           & "  Union ALL  Select 'PV',s.NAME,Receipt_Number, Value_Date," + vbNewLine _
           & "             Amount_USD*(-1) as [ Amount_" + Frm_Main.Main_Currency_Label + " ]," + vbNewLine _
           & "           Amount_LBP*(-1) as [ Amount_" + Frm_Main.Secondary_Currency_Label + " ],          " + vbNewLine _
           & "           Currency_Rate,(Amount_Lbp/Currency_Rate + Amount_USD) *(-1)," + vbNewLine _
           & "           Payment_Type,Bank_Number, Bank,Cash_Date,sd.id " + vbNewLine _
           & "           from Supplier_Payment_Details SD,Suppliers S where Cancel_flag is null " + vbNewLine _
           & "           and SD.S_ID= S.ID and value_date between  @From and @To" + vbNewLine _
           & "            Union ALL  Select 'C PV',s.NAME,Receipt_Number, Value_Date," + vbNewLine _
           & "           Amount_USD*(-1)as [ Amount_" + Frm_Main.Main_Currency_Label + " ]," + vbNewLine _
           & "           Amount_LBP*(-1) as [ Amount_" + Frm_Main.Secondary_Currency_Label + " ]," + vbNewLine _
           & "           Currency_Rate,(Amount_Lbp/Currency_Rate + Amount_USD) *(-1)," + vbNewLine _
           & "           Payment_Type,Bank_Number, Bank,Cash_Date,sd.id" + vbNewLine _
           & "           from Client_PV_Details SD,Clients S where Cancel_flag is null and SD.C_ID= S.ID and value_date between  @From and @To" + vbNewLine _
           & "               order by sd.ID asc"
        Else
            sql = "Select 'RV' as [RV/PV],c.name ,Receipt_Number, O_Date as [Date]," + vbNewLine _
           & "Amount_USD as [ Amount_" + Frm_Main.Main_Currency_Label + " ]," + vbNewLine _
           & "Amount_LBP as [ Amount_" + Frm_Main.Secondary_Currency_Label + " ]," + vbNewLine _
           & "Exchange_Rate,Total_Amount," + vbNewLine _
           & "Type,Cheque_Number, Bank,Cash_Date,sd.id from Payment_Details SD,Clients C " + vbNewLine _
           & "where Cancel_flag is null and SD.C_ID= C.ID and O_Date between  @From and @To " _
           & "  Union ALL  Select 'PV',s.NAME,Receipt_Number, Value_Date," + vbNewLine _
           & "           Amount_USD*(-1) as [ Amount_" + Frm_Main.Main_Currency_Label + " ]," + vbNewLine _
           & "           Amount_LBP*(-1) as [ Amount_" + Frm_Main.Secondary_Currency_Label + " ], " + vbNewLine _
           & "            Currency_Rate,(Amount_Lbp*Currency_Rate + Amount_USD) *(-1)," + vbNewLine _
           & "           Payment_Type,Bank_Number, Bank,Cash_Date,sd.id " + vbNewLine _
           & "           from Supplier_Payment_Details SD,Suppliers S where Cancel_flag is null " + vbNewLine _
           & "           and SD.S_ID= S.ID and value_date between  @From and @To" + vbNewLine _
           & "            Union ALL  Select 'C PV',s.NAME,Receipt_Number, Value_Date," + vbNewLine _
           & "          Amount_USD*(-1)as [ Amount_" + Frm_Main.Main_Currency_Label + " ]," + vbNewLine _
           & "           Amount_LBP*(-1) as [ Amount_" + Frm_Main.Secondary_Currency_Label + " ]," + vbNewLine _
           & "            Currency_Rate,(Amount_Lbp*Currency_Rate + Amount_USD) *(-1)," + vbNewLine _
           & "           Payment_Type,Bank_Number, Bank,Cash_Date,sd.id" + vbNewLine _
           & "           from Client_PV_Details SD,Clients S where Cancel_flag is null and SD.C_ID= S.ID and value_date between  @From and @To" + vbNewLine _
           & "               order by sd.ID asc"
        End If

        cmd = New SqlCommand(sql, con)
        ' The date parameters are strings built from the picker text, and each query gets its own
        ' copy because cmd is new every time.
        Add_Date_Parameters()
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Details.DataSource = dt
        ' Without a second currency, columns 5 to 7 are hidden: the second amount, the rate and
        ' the converted total. The main amount in column 4 stays visible.
        If Frm_Main.Secondary_Currency_Label = "-" Then
            DG_Details.Columns(5).Visible = False
            DG_Details.Columns(6).Visible = False
            DG_Details.Columns(7).Visible = False
        End If
        DG_Details.Columns(5).DefaultCellStyle.Format = "N2"
        DG_Details.Columns(4).DefaultCellStyle.Format = "N2"
        DG_Details.Columns(7).DefaultCellStyle.Format = "N2"

        ' This SUM and the ones below follow the Load_All_Export steps but filter on dates. An
        ' empty result again becomes "0" before any arithmetic.
        sql = " Select sum(Amount_Lbp),Sum(Amount_USD)from Payment_Details where Cancel_flag is null and   O_Date between  @From and @To " _
              & " and Type='CASH'"
        cmd = New SqlCommand(sql, con)
        Add_Date_Parameters()
        adp = New SqlDataAdapter(cmd)
        Dim dt_temp As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_temp)
        con.Close()
        DG_Temp.DataSource = dt_temp
        T_Total_LBP_Cash.Text = DG_Temp.Item(0, 0).Value.ToString
        T_Total_Main_Cash.Text = DG_Temp.Item(1, 0).Value.ToString

        If T_Total_LBP_Cash.Text = "" Then
            T_Total_LBP_Cash.Text = "0"
        End If

        If T_Total_Main_Cash.Text = "" Then
            T_Total_Main_Cash.Text = "0"
        End If

        ' Returns are added in one currency, chosen by Currency Control. With neither "Multiply"
        ' nor "Divide" set, no return query runs.
        If (ConfigurationManager.AppSettings.Item("Currency Control") = "Multiply") Then
            sql = " Select sum(Amount_Lbp) from Payment_Details where Cancel_flag is null and   O_Date between  @From and @To " _
         & " and Type='RETURN'"
            cmd = New SqlCommand(sql, con)
            Add_Date_Parameters()
            adp = New SqlDataAdapter(cmd)
            Dim dt_temp_Return_LBP As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt_temp_Return_LBP)
            con.Close()
            DG_Temp.DataSource = dt_temp_Return_LBP
            Dim T_Total_LBP_Cash_Returns As String = DG_Temp.Item(0, 0).Value.ToString
            If T_Total_LBP_Cash_Returns = "" Then
                T_Total_LBP_Cash_Returns = "0"
            End If
            T_Total_LBP_Cash.Text = CDbl(T_Total_LBP_Cash.Text) + CDbl(T_Total_LBP_Cash_Returns)

        ElseIf (ConfigurationManager.AppSettings.Item("Currency Control") = "Divide") Then
            sql = " Select sum(Amount_USD) from Payment_Details where Cancel_flag is null and  O_Date between  @From and @To " _
              & " and Type='RETURN'"
            cmd = New SqlCommand(sql, con)
            Add_Date_Parameters()
            adp = New SqlDataAdapter(cmd)
            Dim dt_temp_Return_USD As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt_temp_Return_USD)
            con.Close()
            DG_Temp.DataSource = dt_temp_Return_USD
            Dim T_Total_Main_Cash_Returns As String = DG_Temp.Item(0, 0).Value.ToString
            If T_Total_Main_Cash_Returns = "" Then
                T_Total_Main_Cash_Returns = "0"
            End If
            T_Total_Main_Cash.Text = CDbl(T_Total_Main_Cash.Text) + CDbl(T_Total_Main_Cash_Returns)
        End If


        ' ---------------------------CREDIT CART--------------------------------------------
        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Payment_Details where Cancel_flag is null and   O_Date between  @From and @To " _
             & " and Type='CREDIT CARD'"
        ' The card totals come from receipts only and are formatted at once, because nothing later
        ' changes them.
        cmd = New SqlCommand(sql, con)
        Add_Date_Parameters()
        adp = New SqlDataAdapter(cmd)
        Dim dt_temp_Visa As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_temp_Visa)
        con.Close()
        DG_Temp.DataSource = dt_temp_Visa
        T_Total_LBP_Visa.Text = DG_Temp.Item(0, 0).Value.ToString
        T_Total_USD_Visa.Text = DG_Temp.Item(1, 0).Value.ToString
        If T_Total_LBP_Visa.Text = "" Then
            T_Total_LBP_Visa.Text = "0"
        End If
        If T_Total_USD_Visa.Text = "" Then
            T_Total_USD_Visa.Text = "0"
        End If

        T_Total_USD_Visa.Text = Format(T_Total_USD_Visa.Text, "Standard")
        T_Total_LBP_Visa.Text = Format(T_Total_LBP_Visa.Text, "Standard")


        ' ---------------------------CHEQUES--------------------------------------------
        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Payment_Details where Cancel_flag is null and   O_Date between  @From and @To " _
           & " and Type='CHEQUES'"
        ' Receipt cheques are matched on 'CHEQUES'. The supplier and client PV cheques subtracted
        ' further down are matched on 'CHEQUE'.
        cmd = New SqlCommand(sql, con)
        Add_Date_Parameters()
        adp = New SqlDataAdapter(cmd)
        Dim dt_temp_CHEQUES As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_temp_CHEQUES)
        con.Close()
        DG_Temp.DataSource = dt_temp_CHEQUES
        T_Total_LBP_Cheques.Text = DG_Temp.Item(0, 0).Value.ToString
        T_Total_USD_Cheques.Text = DG_Temp.Item(1, 0).Value.ToString
        If T_Total_LBP_Cheques.Text = "" Then
            T_Total_LBP_Cheques.Text = "0"
        End If
        If T_Total_USD_Cheques.Text = "" Then
            T_Total_USD_Cheques.Text = "0"
        End If

        '  Get  Suppliers Payments 
        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Supplier_Payment_Details where 1=1 and Cancel_flag is null and value_date between  @From and @To" _
         & " and Payment_Type='CASH'"
        ' Supplier cash in the range is deducted with the same skip-when-empty rule used for the
        ' operation-day totals.
        cmd = New SqlCommand(sql, con)
        Add_Date_Parameters()
        adp = New SqlDataAdapter(cmd)
        Dim dt_temp_Suppliers As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_temp_Suppliers)
        con.Close()
        DG_Temp.DataSource = dt_temp_Suppliers
        If DG_Temp.Item(0, 0).Value.ToString <> "" Then T_Total_LBP_Cash.Text = CDbl(T_Total_LBP_Cash.Text) - CDbl(DG_Temp.Item(0, 0).Value.ToString)
        If DG_Temp.Item(1, 0).Value.ToString <> "" Then T_Total_Main_Cash.Text = CDbl(T_Total_Main_Cash.Text) - CDbl(DG_Temp.Item(1, 0).Value.ToString)

        ' Get clients PV
        Try

            ' If the client PV cash query fails, the connection is closed, the message is shown,
            ' and loading continues. The cash totals then carry only the supplier deduction.
            sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Client_PV_Details where 1=1 and Cancel_flag is null and value_date between  @From and @To" _
             & " and Payment_Type='CASH'"
            cmd = New SqlCommand(sql, con)
            Add_Date_Parameters()
            adp = New SqlDataAdapter(cmd)
            Dim DT_Clients_PV As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT_Clients_PV)
            con.Close()
            DG_Temp.DataSource = DT_Clients_PV
            If DG_Temp.Item(0, 0).Value.ToString <> "" Then T_Total_LBP_Cash.Text = CDbl(T_Total_LBP_Cash.Text) - CDbl(DG_Temp.Item(0, 0).Value.ToString)
            If DG_Temp.Item(1, 0).Value.ToString <> "" Then T_Total_Main_Cash.Text = CDbl(T_Total_Main_Cash.Text) - CDbl(DG_Temp.Item(1, 0).Value.ToString)
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

        ' Cash formatting waits until both deductions have read the raw numbers back.
        T_Total_Main_Cash.Text = Format(T_Total_Main_Cash.Text, "Standard")
        T_Total_LBP_Cash.Text = Format(T_Total_LBP_Cash.Text, "Standard")

        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Supplier_Payment_Details where Cancel_flag is null and  value_date between  @From and @To" _
                & " and Payment_Type='CHEQUE'"

        ' The supplier cheque deduction runs outside any Try, so a failure here leaves the method
        ' through an exception instead of a message.
        cmd = New SqlCommand(sql, con)
        Add_Date_Parameters()
        adp = New SqlDataAdapter(cmd)
        Dim dt_temp_Cheque As New DataTable

        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_temp_Cheque)
        con.Close()
        DG_Temp.DataSource = dt_temp_Cheque

        If DG_Temp.Item(0, 0).Value.ToString <> "" Then T_Total_LBP_Cheques.Text = CDbl(T_Total_LBP_Cheques.Text) - CDbl(DG_Temp.Item(0, 0).Value.ToString)
        If DG_Temp.Item(1, 0).Value.ToString <> "" Then T_Total_USD_Cheques.Text = CDbl(T_Total_USD_Cheques.Text) - CDbl(DG_Temp.Item(1, 0).Value.ToString)

        ' Get clients PV cheque 

        Try
            ' If this query fails, the error is shown and the cheque totals keep only the supplier
            ' deduction.
            sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Client_PV_Details where Cancel_flag is null and  value_date between  @From and @To" _
                & " and Payment_Type='CHEQUE'"

            cmd = New SqlCommand(sql, con)
            Add_Date_Parameters()
            adp = New SqlDataAdapter(cmd)
            Dim DT_Clients_PV As New DataTable

            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT_Clients_PV)
            con.Close()
            DG_Temp.DataSource = DT_Clients_PV

            If DG_Temp.Item(0, 0).Value.ToString <> "" Then T_Total_LBP_Cheques.Text = CDbl(T_Total_LBP_Cheques.Text) - CDbl(DG_Temp.Item(0, 0).Value.ToString)
            If DG_Temp.Item(1, 0).Value.ToString <> "" Then T_Total_USD_Cheques.Text = CDbl(T_Total_USD_Cheques.Text) - CDbl(DG_Temp.Item(1, 0).Value.ToString)
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try


        T_Total_USD_Cheques.Text = Format(T_Total_USD_Cheques.Text, "Standard")
        T_Total_LBP_Cheques.Text = Format(T_Total_LBP_Cheques.Text, "Standard")
    End Sub
    ''' <summary>
    ''' Loads only supplier and client payments for the date range. Unlike Load_All, amounts are not
    ''' negated, and the grid columns are Amount_LBP then Amount_USD in their own names, which
    ''' Print_Report detects by column 4's name.
    ''' </summary>
    Sub Load_PV()
        ' FOR PV UNION "ALL" MEANS THAT WE DON'T WANT TO ELIMINATE THE REPEATED VALUES...
        ' FOR PV UNION "ALL" MEANS THAT WE DON'T WANT TO ELIMINATE THE REPEATED VALUES...
        ' FOR PV UNION "ALL" MEANS THAT WE DON'T WANT TO ELIMINATE THE REPEATED VALUES...
        ' FOR PV UNION "ALL" MEANS THAT WE DON'T WANT TO ELIMINATE THE REPEATED VALUES...
        ' FOR PV UNION "ALL" MEANS THAT WE DON'T WANT TO ELIMINATE THE REPEATED VALUES...

        If (ConfigurationManager.AppSettings.Item("Currency Control") = "Multiply") Then

            ' Under "Multiply" the total is Amount_Lbp * Currency_Rate + Amount_USD, positive. For
            ' example, 20 * 1.5 + 10 = 40. The else branch divides instead, for example 180000 /
            ' 90000 + 10 = 12.
            sql = " Select 'PV' as [RV/PV],s.NAME,Receipt_Number, Value_Date," + vbNewLine _
         & "            Amount_LBP, Amount_USD, Currency_Rate," + vbNewLine _
         & "            (Amount_Lbp*Currency_Rate + Amount_USD) as [Total Amount]," + vbNewLine _
         & "                Payment_Type,Bank_Number, Bank,Cash_Date,sd.id from Supplier_Payment_Details SD,Suppliers S where Cancel_flag is null and SD.S_ID= S.ID and value_date between  @From and @To " + vbNewLine _
         & "            Union All" + vbNewLine _
         & "        Select 'C PV' as [RV/PV],s.NAME,Receipt_Number, Value_Date," + vbNewLine _
         & "                Amount_LBP, Amount_USD, Currency_Rate," + vbNewLine _
         & "                (Amount_Lbp*Currency_Rate + Amount_USD) as [Total Amount]," + vbNewLine _
         & "                Payment_Type,Bank_Number, Bank,Cash_Date,sd.id from Client_PV_Details SD,Clients S where Cancel_flag is null and SD.C_ID= S.ID and value_date between  @From and @To " + vbNewLine _
         & "          order by sd.ID asc"
        Else
            sql = " Select 'PV' as [RV/PV],s.NAME,Receipt_Number, Value_Date," + vbNewLine _
         & "            Amount_LBP, Amount_USD, Currency_Rate," + vbNewLine _
         & "            (Amount_Lbp/Currency_Rate + Amount_USD) as [Total Amount]," + vbNewLine _
         & "                Payment_Type,Bank_Number, Bank,Cash_Date,sd.id from Supplier_Payment_Details SD,Suppliers S where Cancel_flag is null and SD.S_ID= S.ID and value_date between  @From and @To " + vbNewLine _
         & "            Union All" + vbNewLine _
         & "        Select 'C PV' as [RV/PV],s.NAME,Receipt_Number, Value_Date," + vbNewLine _
         & "                Amount_LBP, Amount_USD, Currency_Rate," + vbNewLine _
         & "                (Amount_Lbp/Currency_Rate + Amount_USD) as [Total Amount]," + vbNewLine _
         & "                Payment_Type,Bank_Number, Bank,Cash_Date,sd.id from Client_PV_Details SD,Clients S where Cancel_flag is null and SD.C_ID= S.ID and value_date between  @From and @To " + vbNewLine _
         & "          order by sd.ID asc"
        End If

        cmd = New SqlCommand(sql, con)
        Add_Date_Parameters()
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Details.DataSource = dt
        ' Here column 4 is Amount_LBP and column 5 is Amount_USD, so the N2 formatting covers both
        ' raw amounts but not the total in column 7.
        DG_Details.Columns(5).DefaultCellStyle.Format = "N2"
        DG_Details.Columns(4).DefaultCellStyle.Format = "N2"

        ' In this view the cash boxes hold supplier cash paid, read from Supplier_Payment_Details
        ' only. Client PV cash and returns are not part of them.
        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Supplier_Payment_Details where 1=1 and Cancel_flag is null and value_date between  @From and @To" _
     & " and Payment_Type='CASH'"
        cmd = New SqlCommand(sql, con)
        Add_Date_Parameters()
        adp = New SqlDataAdapter(cmd)
        Dim dt_temp As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_temp)
        con.Close()
        DG_Temp.DataSource = dt_temp
        T_Total_LBP_Cash.Text = DG_Temp.Item(0, 0).Value.ToString
        T_Total_Main_Cash.Text = DG_Temp.Item(1, 0).Value.ToString
        If T_Total_LBP_Cash.Text = "" Then T_Total_LBP_Cash.Text = "0"
        If T_Total_Main_Cash.Text = "" Then T_Total_Main_Cash.Text = "0"
        ' The card boxes are set to "0" because no card query runs for payments, and
        ' Cal_total_money still needs numbers in them.
        T_Total_USD_Visa.Text = "0"
        T_Total_LBP_Visa.Text = "0"
        T_Total_Main_Cash.Text = Format(T_Total_Main_Cash.Text, "Standard")
        T_Total_LBP_Cash.Text = Format(T_Total_LBP_Cash.Text, "Standard")
        ' The cheque boxes take the supplier CHEQUE sums directly, with no receipt cheques to
        ' subtract from.
        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Supplier_Payment_Details where Cancel_flag is null and  value_date between  @From and @To" _
             & " and Payment_Type='CHEQUE'"
        cmd = New SqlCommand(sql, con)
        Add_Date_Parameters()
        adp = New SqlDataAdapter(cmd)
        Dim dt_temp_Cheque As New DataTable

        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_temp_Cheque)
        con.Close()
        DG_Temp.DataSource = dt_temp_Cheque
        T_Total_LBP_Cheques.Text = DG_Temp.Item(0, 0).Value.ToString
        T_Total_USD_Cheques.Text = DG_Temp.Item(1, 0).Value.ToString
        T_Total_USD_Cheques.Text = Format(T_Total_USD_Cheques.Text, "Standard")
        T_Total_LBP_Cheques.Text = Format(T_Total_LBP_Cheques.Text, "Standard")
    End Sub
    ''' <summary>
    ''' Loads receipts only, ordered by receipt number. The SELECT has no id column, so the grid
    ''' stops at Cash_Date in column 11.
    ''' </summary>
    Sub Load_RV()
        sql = "Select 'RV' as [RV/PV],c.name ,Receipt_Number, O_Date as [Date]," + vbNewLine _
       & "            Amount_USD as [ Amount_" + Frm_Main.Main_Currency_Label + " ] ," + vbNewLine _
       & "            Amount_LBP as [ Amount_" + Frm_Main.Secondary_Currency_Label + " ]" + vbNewLine _
       & "                , Exchange_Rate,Total_Amount,Type,Cheque_Number, Bank,Cash_Date " + vbNewLine _
       & "            from Payment_Details PD,Clients C where Cancel_flag is null " + vbNewLine _
       & "                and PD.C_ID= C.ID and O_Date between  @From and @To " + vbNewLine _
       & "            order by receipt_number asc"
        cmd = New SqlCommand(sql, con)
        Add_Date_Parameters()
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Details.DataSource = dt
        ' In this layout columns 4 to 6 are the main amount, the second amount and the rate, and
        ' all three are hidden when the second currency label is "-".
        If Frm_Main.Secondary_Currency_Label = "-" Then
            DG_Details.Columns(4).Visible = False
            DG_Details.Columns(5).Visible = False
            DG_Details.Columns(6).Visible = False
        End If
        DG_Details.Columns(7).DefaultCellStyle.Format = "N2"
        DG_Details.Columns(4).DefaultCellStyle.Format = "N2"
        DG_Details.Columns(5).DefaultCellStyle.Format = "N2"
        DG_Details.Columns(6).DefaultCellStyle.Format = "N2"
        ' The cash totals here are receipt sums plus returns only. No supplier or client PV
        ' amounts are deducted.
        sql = " Select sum(Amount_Lbp),Sum(Amount_USD)from Payment_Details where Cancel_flag is null and   O_Date between  @From and @To " _
              & " and Type='CASH'"
        cmd = New SqlCommand(sql, con)
        Add_Date_Parameters()
        adp = New SqlDataAdapter(cmd)
        Dim dt_temp As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_temp)
        con.Close()
        DG_Temp.DataSource = dt_temp
        T_Total_LBP_Cash.Text = DG_Temp.Item(0, 0).Value.ToString
        T_Total_Main_Cash.Text = DG_Temp.Item(1, 0).Value.ToString

        If T_Total_LBP_Cash.Text = "" Then
            T_Total_LBP_Cash.Text = "0"
        End If

        If T_Total_Main_Cash.Text = "" Then
            T_Total_Main_Cash.Text = "0"
        End If
        ' Each branch formats only the currency it touched. The other cash box keeps its
        ' unformatted sum, and with any other Currency Control value both boxes stay unformatted.
        If (ConfigurationManager.AppSettings.Item("Currency Control") = "Multiply") Then
            sql = " Select sum(Amount_Lbp) from Payment_Details where Cancel_flag is null and   O_Date between  @From and @To " _
                & " and Type='RETURN'"
            cmd = New SqlCommand(sql, con)
            Add_Date_Parameters()
            adp = New SqlDataAdapter(cmd)
            Dim dt_temp_Return_LBP As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt_temp_Return_LBP)
            con.Close()
            DG_Temp.DataSource = dt_temp_Return_LBP
            Dim T_Total_LBP_Cash_Returns As String = DG_Temp.Item(0, 0).Value.ToString
            If T_Total_LBP_Cash_Returns = "" Then
                T_Total_LBP_Cash_Returns = "0"
            End If
            T_Total_LBP_Cash.Text = CDbl(T_Total_LBP_Cash.Text) + CDbl(T_Total_LBP_Cash_Returns)
            T_Total_LBP_Cash.Text = Format(T_Total_LBP_Cash.Text, "Standard")
        ElseIf (ConfigurationManager.AppSettings.Item("Currency Control") = "Divide") Then
            sql = " Select sum(Amount_USD) from Payment_Details where Cancel_flag is null and  O_Date between  @From and @To " _
                & " and Type='RETURN'"
            cmd = New SqlCommand(sql, con)
            Add_Date_Parameters()
            adp = New SqlDataAdapter(cmd)
            Dim dt_temp_Return_USD As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt_temp_Return_USD)
            con.Close()
            DG_Temp.DataSource = dt_temp_Return_USD
            Dim T_Total_Main_Cash_Returns As String = DG_Temp.Item(0, 0).Value.ToString
            If T_Total_Main_Cash_Returns = "" Then
                T_Total_Main_Cash_Returns = "0"
            End If
            T_Total_Main_Cash.Text = CDbl(T_Total_Main_Cash.Text) + CDbl(T_Total_Main_Cash_Returns)
            T_Total_Main_Cash.Text = Format(T_Total_Main_Cash.Text, "Standard")
        End If


        ' ---------------------------CREDIT CART--------------------------------------------

        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Payment_Details where Cancel_flag is null and   O_Date between  @From and @To " _
            & " and Type='CREDIT CARD'"
        ' The card totals come from receipts and are formatted right after the empty-to-zero
        ' checks.
        cmd = New SqlCommand(sql, con)
        Add_Date_Parameters()
        adp = New SqlDataAdapter(cmd)
        Dim dt_temp_Visa As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_temp_Visa)
        con.Close()
        DG_Temp.DataSource = dt_temp_Visa
        T_Total_LBP_Visa.Text = DG_Temp.Item(0, 0).Value.ToString
        T_Total_USD_Visa.Text = DG_Temp.Item(1, 0).Value.ToString
        If T_Total_LBP_Visa.Text = "" Then
            T_Total_LBP_Visa.Text = "0"
        End If
        If T_Total_USD_Visa.Text = "" Then
            T_Total_USD_Visa.Text = "0"
        End If

        T_Total_USD_Visa.Text = Format(T_Total_USD_Visa.Text, "Standard")
        T_Total_LBP_Visa.Text = Format(T_Total_LBP_Visa.Text, "Standard")


        ' ---------------------------CHEQUES--------------------------------------------

        sql = " Select sum(Amount_Lbp),Sum(Amount_USD) from Payment_Details where Cancel_flag is null and   O_Date between  @From and @To " _
              & " and Type='CHEQUES'"
        ' The cheque totals are the receipt 'CHEQUES' sums alone, defaulted to "0" and then
        ' formatted.
        cmd = New SqlCommand(sql, con)
        Add_Date_Parameters()
        adp = New SqlDataAdapter(cmd)
        Dim dt_temp_CHEQUES As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_temp_CHEQUES)
        con.Close()
        DG_Temp.DataSource = dt_temp_CHEQUES
        T_Total_LBP_Cheques.Text = DG_Temp.Item(0, 0).Value.ToString
        T_Total_USD_Cheques.Text = DG_Temp.Item(1, 0).Value.ToString
        If T_Total_LBP_Cheques.Text = "" Then
            T_Total_LBP_Cheques.Text = "0"
        End If
        If T_Total_USD_Cheques.Text = "" Then
            T_Total_USD_Cheques.Text = "0"
        End If
        T_Total_LBP_Cheques.Text = Format(T_Total_LBP_Cheques.Text, "Standard")
        T_Total_USD_Cheques.Text = Format(T_Total_USD_Cheques.Text, "Standard")
    End Sub

    ''' <summary>
    ''' Shows a per-day summary in the grid instead of single rows: one row per source, date and
    ''' payment type, with PV and C PV sums negated. It does not touch the total boxes or
    ''' Total_Money, so those keep the values from the last load.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' CONVERT style 101 gives the date as mm/dd/yyyy text. Grouping on that text merges every
        ' row from the same calendar day whatever its time. There is no ORDER BY, so row order is
        ' left to the server.
        sql = "Select 'RV' as [RV/PV], CONVERT(varchar,O_Date,101) as [Date],Type           " + vbNewLine _
           & ", sum(Amount_USD) as [ Amount_" + Frm_Main.Main_Currency_Label + " ]," + vbNewLine _
           & "sum(Amount_LBP) as [ Amount_" + Frm_Main.Secondary_Currency_Label + " ]" + vbNewLine _
           & vbNewLine _
           & "            from Payment_Details SD,Clients C where Cancel_flag is null and SD.C_ID= C.ID and O_Date between  @From and @To  " + vbNewLine _
           & "                Group by CONVERT(varchar,O_Date,101),Type" + vbNewLine _
           & "             Union ALL  Select 'PV', CONVERT(varchar,Value_Date,101),Payment_Type,sum(Amount_USD*(-1)), Sum(Amount_LBP*(-1))" + vbNewLine _
           & "           from Supplier_Payment_Details SD,Suppliers S where Cancel_flag is null and SD.S_ID= S.ID and value_date between  @From and @To " + vbNewLine _
           & "        Group by CONVERT(varchar,Value_Date,101), Payment_Type" + vbNewLine _
           & "Union ALL  Select 'C PV', CONVERT(varchar,Value_Date,101),Payment_Type,sum(Amount_USD*(-1)), Sum(Amount_LBP*(-1))" + vbNewLine _
           & "           from Client_PV_Details SD,Clients S where Cancel_flag is null and SD.C_ID= S.ID and value_date between  @From and @To " + vbNewLine _
           & "        Group by CONVERT(varchar,Value_Date,101), Payment_Type" + vbNewLine _
           & "            "
        cmd = New SqlCommand(sql, con)
        Add_Date_Parameters()
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Details.DataSource = dt
        ' The layout is RV/PV, Date, Type, main sum and second sum. The second sum is in column 4,
        ' which is the only column hidden when there is no second currency.
        If Frm_Main.Secondary_Currency_Label = "-" Then
            DG_Details.Columns(4).Visible = False
        End If

    End Sub

    Private Sub B_CLOSE_Click_1(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub L_CASH_Main_Click(sender As Object, e As EventArgs) Handles L_CASH_Main.Click

    End Sub
    Sub Print_Report()

        '  ---------------Delete All Temp Cash Details------------
        Dim i As Int16
        ' Z_Receivables is emptied first so that it holds only this run's rows. Any failure in the
        ' delete or in an insert is reported, and the print form below is not opened. Rows already
        ' inserted stay.
        Try
            ' A DELETE with no WHERE clause empties the whole table, not just the rows of an
            ' earlier run from this form.
            sql = " delete Z_Receivables"
            cmd = New SqlCommand(sql, con)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            i = 0
            ' DG_Details keeps the designer default of allowing new rows, so its last row is the
            ' empty new-row placeholder. Stopping at Rows.Count - 1 inserts only data rows: with 5
            ' data rows Rows.Count is 6 and i runs from 0 to 4. With no data rows, the loop body
            ' does not run and nothing is inserted.
            Do While i < DG_Details.Rows.Count - 1
                sql = "insert into Z_Receivables (Total_Money,Client,Receipt_Number, Value_Date," + vbNewLine _
              & "                Amount_USD, Amount_LBP, Currency_Rate,Payment_Type," + vbNewLine _
              & "                        USD_CASH,LBP_CASH,USD_VISA,LBP_VISA," + vbNewLine _
              & "                                    USD_CHEQUE,LBP_CHEQUE) " _
              & "values (@Total_Money,@Client," + vbNewLine _
              & "                    @Receipt_Number," + vbNewLine _
              & "                    @Value_Date ,@Amount_USD," + vbNewLine _
              & "                    @Amount_LBP," + vbNewLine _
              & "                    @Currency_Rate," + vbNewLine _
              & "                    @Payment_Type, @USD_CASH," + vbNewLine _
              & "                    @LBP_CASH," + vbNewLine _
              & "                    @USD_VISA," + vbNewLine _
              & "                    @LBP_VISA," + vbNewLine _
              & "                    @USD_CHEQUE," + vbNewLine _
              & "                    @LBP_CHEQUE)"
                cmd = New SqlCommand(sql, con)
                ' Total_Money is Nothing until Cal_total_money has run, and then an empty string
                ' is sent. Every inserted row repeats the same total and the same six cash, card
                ' and cheque totals read below.
                cmd.Parameters.AddWithValue("@Total_Money", If(Total_Money, ""))
                cmd.Parameters.AddWithValue("@Client", DG_Details.Item(1, i).Value.ToString)
                cmd.Parameters.AddWithValue("@Receipt_Number", DG_Details.Item(2, i).Value.ToString)
                cmd.Parameters.AddWithValue("@Value_Date", DG_Details.Item(3, i).Value.ToString)
                ' In the layouts built by Load_All and Load_All_Export, columns 4 and 5 are the
                ' main and second currency amounts. Column 7, the converted total, is not stored.
                ' Load_PV has them the other way round, as Amount_LBP then Amount_USD.
                Dim Main_Col As Integer = If(DG_Details.Columns(4).Name = "Amount_LBP", 5, 4)
                cmd.Parameters.AddWithValue("@Amount_USD", DG_Details.Item(Main_Col, i).Value.ToString)
                ' 9 - Main_Col picks the other amount column: a Main_Col of 4 gives 5, and a
                ' Main_Col of 5 gives 4.
                cmd.Parameters.AddWithValue("@Amount_LBP", DG_Details.Item(9 - Main_Col, i).Value.ToString)
                cmd.Parameters.AddWithValue("@Currency_Rate", DG_Details.Item(6, i).Value.ToString)
                ' Column 8 holds the payment type in every layout built by the Load_ methods, and
                ' column 6 holds the rate.
                cmd.Parameters.AddWithValue("@Payment_Type", DG_Details.Item(8, i).Value.ToString)
                ' These box texts are sent as they stand, after the Load_ method has formatted
                ' them, so Z_Receivables receives formatted strings rather than numbers.
                cmd.Parameters.AddWithValue("@USD_CASH", T_Total_Main_Cash.Text)
                cmd.Parameters.AddWithValue("@LBP_CASH", T_Total_LBP_Cash.Text)
                cmd.Parameters.AddWithValue("@USD_VISA", T_Total_USD_Visa.Text)
                cmd.Parameters.AddWithValue("@LBP_VISA", T_Total_LBP_Visa.Text)
                cmd.Parameters.AddWithValue("@USD_CHEQUE", T_Total_USD_Cheques.Text)
                cmd.Parameters.AddWithValue("@LBP_CHEQUE", T_Total_LBP_Cheques.Text)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                i = i + 1
            Loop
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' Frm_Main.Dynamic_Print_Layouts, trimmed, equal to "1" selects
        ' Frm_Print_Cash_Report_Dynamic, and any other value selects
        ' Frm_Print_Receivables_Date_Range. Both are used through their default instances.
        If Frm_Main.Dynamic_Print_Layouts.Trim() = "1" Then

            ' On the Export path the print form gets Frm, Operation_Day and the receiver "Email".
            ' It is shown before B_Email is called, and the Load handler closes this form right
            ' after Print_Report returns.
            If Receiver = "Export" Then
                Frm_Print_Cash_Report_Dynamic.frm = Frm
                Frm_Print_Cash_Report_Dynamic.Operation_Day = Operation_Day
                Frm_Print_Cash_Report_Dynamic.receiver = "Email"
                Frm_Print_Cash_Report_Dynamic.Show()
                Frm_Print_Cash_Report_Dynamic.B_Email()
            Else
                Frm_Print_Cash_Report_Dynamic.Show()
            End If
        Else
            If Receiver = "Export" Then
                Frm_Print_Receivables_Date_Range.frm = Frm
                Frm_Print_Receivables_Date_Range.Operation_Day = Operation_Day
                Frm_Print_Receivables_Date_Range.receiver = "Email"
                Frm_Print_Receivables_Date_Range.Show()
                Frm_Print_Receivables_Date_Range.B_Email()
            Else
                Frm_Print_Receivables_Date_Range.Show()
            End If
        End If
    End Sub

    Private Sub B_Print_Report_Click(sender As Object, e As EventArgs) Handles B_Print_Report.Click
        Print_Report()
    End Sub

    Sub Add_Date_Parameters()
        cmd.Parameters.AddWithValue("@From", DTP_From.Text + " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To", DTP_TO.Text + " 11:59:59 PM")
    End Sub

    ''' <summary>
    ''' Reads the current operation day and its order ID from text boxes on Frm_Main, so that form
    ''' must be loaded and filled before Load_All_Export runs.
    ''' </summary>
    Sub Add_Operation_Day_Parameters()
        cmd.Parameters.AddWithValue("@Operation_Day", Frm_Main.T_Operation_Day.Text)
        cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", Frm_Main.T_Operation_Day_Order_ID.Text)
    End Sub
End Class
