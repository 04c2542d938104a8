' Part I (1 of 2): the dashboard, the sales report and its prints, the sales archive, summary and accounting export,
' the cash report, the funds / warehouse funds / bank statements, the expenses report and the statistics reports.
Imports System.Data.SqlClient
Imports System.Reflection

Public Class PartI1Tests

#Region "Helpers"

    Private Shared Function NewClient(name As String) As String
        Exec("insert into Clients (Name,Mobile,Email,address,MOF,Room,Remarks,Code,Fidelity_Discount,Account_Balance,Sessions,Delete_Flag) values (@p0,'03111222','','Beirut','','','',@p0,'0',0,0,'0')", name)
        Return Db.Scalar("select max(ID) from Clients where Name=@p0", name).ToString()
    End Function

    Private Shared Function NewItem(description As String, cost As Decimal, price As Decimal) As String
        Exec("insert into Stock (Barcode,Description,Category,QTY,delete_Flag,Cost_Price_USD,Selling_Price_USd,Warehouse) values (@p0,@p0,'General',100,'0',@p1,@p2,'Main')", description, cost, price)
        Return Db.Scalar("select max(id) from Stock where Description=@p0", description).ToString()
    End Function

    ''' <summary>A closed sale: one Order_Main row and its lines (final price, cost, qty), as the POS writes them.</summary>
    Private Shared Function NewSale(clientId As String, at As DateTime, discount As Decimal, ParamArray lines()() As Object) As Integer
        Dim oid = CInt(Db.Scalar("select isnull(max(O_ID),0)+1 from Order_Main"))
        Dim total As Decimal = 0
        For Each l In lines
            total += CDec(l(1))
        Next
        Exec("insert into Order_Main (C_ID,O_ID,I_ID,O_Date,O_Status,Subtotal,discount,Total,Total_After_Tax,delete_flag,Warehouse,Modified_By,Payment_Method) values (@p0,@p1,@p1,@p2,'Closed',@p3,@p4,@p3,@p3,'0','Main','ADMIN','CASH')", clientId, oid, at, total, discount)
        For Each l In lines
            ' l = {item id, final price, cost price, qty, description}
            Exec("insert into Order_Details (Warehouse,Employee,O_ID,O_Date,Item_id,Description,Price,Cost_Price,Qty,Total_Price,Item_Discount,final_price,Category,delete_flag,Type,VAT_Percentage,VAT_Amount,Barcode,C_ID,Therapist_Id) values ('Main','ADMIN',@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p4,0,@p4,'General','0','STOCK',0,0,@p3,@p7,@p8)",
                 oid, at, l(0), l(4), l(1), l(2), l(3), clientId, Therapist())
        Next
        Return oid
    End Function

    ''' <summary>The therapist the sales lines name (the sales report joins Setup_Therapists).</summary>
    Private Shared Function Therapist() As String
        If CInt(Db.Scalar("select count(*) from Setup_Therapists where Therapist='PartI1 Staff'")) = 0 Then
            Exec("insert into Setup_Therapists (Therapist,delete_flag,Show_Flag,Order_Flag) values ('PartI1 Staff','0','1',1)")
        End If
        Return Db.Scalar("select max(ID) from Setup_Therapists where Therapist='PartI1 Staff'").ToString()
    End Function

    Private Shared Sub CloseAll(ParamArray forms() As Form)
        For Each f In forms
            Ui.Run(Sub() f.Close())
        Next
    End Sub

    Private Shared Function GridColumn(dg As DataGridView, column As String) As List(Of String)
        Dim l As New List(Of String)
        For Each r As DataGridViewRow In dg.Rows
            If Not r.IsNewRow Then l.Add(r.Cells(column).Value.ToString())
        Next
        Return l
    End Function

#End Region

#Region "I1 dashboard"

    <Fact>
    Public Sub Dashboard_sums_the_days_sales_costs_expenses_and_receipts()
        Dim d As New DateTime(2031, 3, 11)
        Dim c = NewClient(Unique("DashC"))
        Dim a = NewItem(Unique("DashA"), 50, 200), b = NewItem(Unique("DashB"), 30, 100)
        ' 10% order discount: 200 -> 180 and 100 -> 90; cost 50*2 + 30*1 = 130
        NewSale(c, d.AddHours(10), 10, New Object() {a, 200D, 50D, 2D, "DashA"}, New Object() {b, 100D, 30D, 1D, "DashB"})
        Exec("insert into Expenses (E_ID,Entry_Date,Value_Date,delete_flag,Amount_LBP,Amount_USd,Expense_Type,modified_by,Remarks,Total,Warehouse) values (1,@p0,@p0,'0',0,40,'Rent','ADMIN','',40,'Main')", d)
        Exec("insert into Payment_Details (Warehouse,Receipt_Number,C_ID,O_Date,Type,Amount_USD,Amount_LBP,Total) values ('Main',1,@p0,@p1,'CASH',270,0,270)", c, d.AddHours(11))

        Dim main = Ui.OpenMain("2")
        Ui.Click(main.BP_Dashboard)
        Dim dash = Forms.Frm_Dashboard
        Assert.True(dash.Visible)
        Ui.Run(Sub()
                   dash.DTP_From.Value = d
                   dash.DTP_TO.Value = d
               End Sub)
        Dim msgs = Ui.Click(dash.B_Sales)
        Assert.Empty(msgs)
        Assert.Equal("270.00", dash.T_Sales_Gross_Sales.Text)
        Assert.Equal("30.00", dash.T_Sales_Discounts.Text)
        Assert.Equal("130.00", dash.T_Total_Cost.Text)
        Assert.Equal("140.00", dash.T_Revenues.Text)
        Assert.Equal("40.00", dash.T_Expense_USD.Text)
        Assert.Equal("270.00", dash.T_Total_MAIN_Cash.Text)
        Assert.Equal("100", dash.T_Net_Revenue.Text)
        Assert.Equal("270", dash.T_Net_Cash.Text)
        Ui.Pump(300) : Ui.Screenshot("/tmp/parti1_dashboard.png")

        ' Print: the dashboard's figures go to the report, and Export writes them to a PDF
        Ui.Click(dash.Button7)
        Dim pr = Forms.Frm_Print_Dashboard
        Assert.True(pr.Visible)
        Dim dir = Configuration.ConfigurationManager.AppSettings.Get("Invoice_Directory")
        Try
            Ui.Run(Sub() pr.B_Email.PerformClick())
        Catch ex As ComponentModel.Win32Exception
            ' opening the folder afterwards needs a desktop file browser
        End Try
        Dim pdf = New IO.DirectoryInfo(dir).GetFiles("REPORT_*.pdf").OrderByDescending(Function(x) x.LastWriteTime).First()
        Assert.True(pdf.LastWriteTime > DateTime.Now.AddMinutes(-1))
        Dim pdfText = IO.File.ReadAllText(pdf.FullName)
        Assert.Contains("270.00", pdfText)
        CloseAll(pr)

        ' Tab buttons: the button of the shown tab is highlighted
        Ui.Click(dash.B4)
        Assert.Same(dash.TD4, dash.TC_Main.SelectedTab)
        Assert.Equal(Drawing.Color.WhiteSmoke.ToArgb(), dash.B4.BackColor.ToArgb())
        Assert.NotEqual(Drawing.Color.WhiteSmoke.ToArgb(), dash.B1.BackColor.ToArgb())
        CloseAll(dash)
    End Sub

    <Fact>
    Public Sub Dashboard_takes_off_returns_adds_vouchers_and_keeps_to_its_warehouse_and_live_receipts()
        Dim d As New DateTime(2031, 3, 25)
        Dim c = NewClient(Unique("DashR"))
        Dim a = NewItem(Unique("DashRA"), 20, 100)
        Dim oid = NewSale(c, d.AddHours(9), 0, New Object() {a, 100D, 20D, 1D, "DashRA"}, New Object() {a, 100D, 20D, 1D, "DashRA"})
        ' the same sale in another warehouse stays out
        Dim other = NewSale(c, d.AddHours(10), 0, New Object() {a, 999D, 1D, 1D, "DashRA"})
        Exec("update Order_Main set Warehouse='Elsewhere' where O_ID=@p0", other)
        Exec("update Order_Details set Warehouse='Elsewhere' where O_ID=@p0", other)
        ' one line returned (60 back), a gift voucher sold for 25
        Dim odId = Db.Scalar("select min(ID) from Order_Details where O_ID=@p0", oid)
        Exec("insert into Order_Return (Warehouse,return_number,Invoice_Number,Entry_Date,C_ID,discount,Total,Employee) values ('Main',@p0,@p1,@p2,@p3,0,60,'ADMIN')", 90000 + oid, oid, d.AddHours(12), c)
        Exec("insert into Order_return_details (VAT_Amount,Warehouse,delete_flag,return_number,Invoice_Number,Entry_Date,Description,Price,Qty,Total_Price,Item_Discount,final_price,TYPE,Item_ID,OD_ID,Employee) values (0,'Main','0',@p0,@p1,@p2,'DashRA',60,1,60,0,60,'STOCK',@p3,@p4,'ADMIN')", 90000 + oid, oid, d.AddHours(12), a, odId)
        Exec("insert into Vouchers (Entry_Date,Amount,Delete_Flag,Warehouse,Reference) values (@p0,25,'0','Main','V1')", d.AddHours(13))
        ' a live and a cancelled cash receipt
        Exec("insert into Payment_Details (Warehouse,Receipt_Number,C_ID,O_Date,Type,Amount_USD,Amount_LBP,Total) values ('Main',5,@p0,@p1,'CASH',140,0,140)", c, d.AddHours(11))
        Exec("insert into Payment_Details (Warehouse,Receipt_Number,C_ID,O_Date,Type,Amount_USD,Amount_LBP,Total,Cancel_flag) values ('Main',6,@p0,@p1,'CASH',500,0,500,'1')", c, d.AddHours(11))

        ' opened from Daily Management > Reports > Statistics Report: the dates are locked
        Dim main = Ui.OpenMain("2")
        Ui.Click(main.StatisticsReportToolStripMenuItem1)
        Dim dash = Forms.Frm_Dashboard
        Assert.False(dash.DTP_From.Enabled)
        Assert.False(dash.DTP_TO.Enabled)
        Ui.Run(Sub()
                   dash.DTP_From.Value = d
                   dash.DTP_TO.Value = d
               End Sub)
        Assert.Equal("Main", dash.CB_Warehouse.Text)
        Ui.Click(dash.B_Sales)
        Assert.Equal("225.00", dash.T_Sales_Gross_Sales.Text)     ' 200 + voucher 25
        Assert.Equal("60.00", dash.T_Total_Returns.Text)
        Assert.Equal("165.00", dash.T_Sales_After_Returns.Text)
        Assert.Equal("20.00", dash.T_Total_Cost.Text)              ' 40 less the returned line's 20
        Assert.Equal("140.00", dash.T_Total_MAIN_Cash.Text)
        CloseAll(dash)
    End Sub

    <Fact>
    Public Sub Dashboard_adds_lbp_refunds_and_supplier_credits_and_takes_the_exact_revenue_percentage()
        Dim d As New DateTime(2031, 3, 27)
        Dim c = NewClient(Unique("DashP"))
        Dim a = NewItem(Unique("DashPA"), 7.5D, 10)
        ' sales 10, cost 7.50: revenue 2.50, 25% of the sales
        NewSale(c, d.AddHours(9), 0, New Object() {a, 10D, 7.5D, 1D, "DashPA"})
        ' a refund paid in LBP on a day without LBP cash receipts
        Exec("insert into Payment_Details (Warehouse,Receipt_Number,C_ID,O_Date,Type,Amount_USD,Amount_LBP,Total) values ('Main',7,@p0,@p1,'RETURN',0,45000,0)", c, d.AddHours(11))
        ' a supplier credited by an adjustment (ref 'Account') and by a credit note (ref 'Supplier', no warehouse)
        Exec("insert into Adjustments (Warehouse,A_ID,entry_date,Adjustment_Type,Debit,Credit,Reason,ref,Ref_Id,Last_Modified,Employee) values ('Main',911,@p0,'Account',0,30,'Discount received','Account',1,@p0,'ADMIN')", d.AddHours(10))
        Exec("insert into Adjustments (A_ID,entry_date,Adjustment_Type,Debit,Credit,Reason,ref,Ref_Id,Last_Modified,Employee) values (912,@p0,'Supplier',0,15,'Credit note','Supplier',1,@p0,'ADMIN')", d.AddHours(10))

        Dim main = Ui.OpenMain("2")
        Ui.Click(main.BP_Dashboard)
        Dim dash = Forms.Frm_Dashboard
        Ui.Run(Sub()
                   dash.DTP_From.Value = d
                   dash.DTP_TO.Value = d
                   dash.CB_Warehouse.Text = ""
               End Sub)
        Assert.Empty(Ui.Click(dash.B_Sales))
        Assert.Equal("2.50", dash.T_Revenues.Text)
        Assert.Equal("25.00", dash.T_Revenue_Percentage.Text)
        Assert.Equal("45,000.00", dash.T_Total_LBP_Cash.Text)
        Assert.Equal("45.00", dash.T_S_CR.Text)
        CloseAll(dash)
    End Sub

#End Region

#Region "I3 sales archive, I8 warehouse funds, I9 bank statement"

    <Fact>
    Public Sub Sales_archive_runs_the_configured_query_between_the_dates()
        Dim d As New DateTime(2031, 4, 2)
        Dim c = NewClient(Unique("ArcC"))
        Dim i = NewItem(Unique("ArcI"), 5, 25)
        Dim oid = NewSale(c, d.AddHours(9), 0, New Object() {i, 25D, 5D, 1D, "ArcI"})
        NewSale(c, d.AddDays(3), 0, New Object() {i, 25D, 5D, 1D, "ArcI"})
        Dim main = Ui.OpenMain("2")
        Dim old = main.Sales_Archive_Query
        Try
            main.Sales_Archive_Query = ""
            Ui.Click(main.SalesArchiveToolStripMenuItem)
            Dim f = Forms.Frm_Reports_Sales_Archive
            Dim msgs = Ui.Click(f.B_Load)
            Assert.Contains("Sales archive query is not set", msgs)

            main.Sales_Archive_Query = "select O_ID, O_Date, Total from Order_Main where O_Date between @From and @To order by O_ID"
            Ui.Run(Sub()
                       f.DTP_From.Value = d
                       f.DTP_TO.Value = d
                   End Sub)
            Assert.Empty(Ui.Click(f.B_Load))
            Assert.Equal({oid.ToString()}, GridColumn(f.DG, "O_ID"))
            CloseAll(f)
        Finally
            main.Sales_Archive_Query = old
        End Try
    End Sub

    <Fact>
    Public Sub Warehouse_funds_statement_shows_one_warehouse_account_and_its_brought_forward()
        Dim d As New DateTime(2031, 5, 6)
        Dim wh = Unique("WH")
        Exec("insert into Setup_warehouses (Warehouse,Account,Account_Cheques,Account_Secondary,Account_USD,Delete_Flag) values (@p0,0,0,0,0,'0')", wh)
        Dim whId = Db.Scalar("select ID from Setup_warehouses where Warehouse=@p0", wh)
        Dim ins = "insert into Warehouse_Fund_Statement (Employee,Remarks,WH_ID,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values ('ADMIN','',@p0,@p1,@p2,@p3,@p4,@p5,@p6,'Cashier','Client RV',@p7,@p8,'3')"
        Exec(ins, whId, "First", d.AddHours(9), 100, 0, 500, 600, "MONEY", "R1")
        Exec(ins, whId, "Second", d.AddHours(10), 0, 50, 600, 550, "MONEY", "R2")
        Exec(ins, whId, "Cheque", d.AddHours(11), 70, 0, 0, 70, "CHEQUES", "R3")
        Exec(ins, whId, "Later", d.AddDays(2), 10, 0, 550, 560, "MONEY", "R4")

        Dim main = Ui.OpenMain("2")
        Ui.Click(main.WarehouseFundsStatementToolStripMenuItem)
        Dim f = Forms.Frm_Reports_Warehouses_Funds
        Assert.Contains(wh, f.CB_Warehouse.Items.Cast(Of String)())
        ' no warehouse chosen: refused
        Assert.Contains("Warehouse is mandatory", Ui.Click(f.B_Load))
        Ui.Run(Sub()
                   f.CB_Warehouse.SelectedItem = wh
                   f.DTP_From.Value = d
                   f.DTP_TO.Value = d
               End Sub)
        Assert.Contains("Account is mandatory", Ui.Click(f.B_Load))
        Ui.Run(Sub() f.CB_Account.SelectedItem = "MONEY")
        Assert.Empty(Ui.Click(f.B_Load))
        Assert.Equal({"First", "Second"}, GridColumn(f.DG, "Name"))
        Assert.Equal(500D, CDec(f.T_Brought_Forward.Text))
        Ui.Run(Sub() f.T_Remarks.Text = "R2")
        Ui.Click(f.B_Load)
        Assert.Equal({"Second"}, GridColumn(f.DG, "Name"))
        Ui.Pump(200) : Ui.Screenshot("/tmp/parti1_whfunds.png")
        CloseAll(f)
    End Sub

    <Fact>
    Public Sub Bank_statement_shows_the_chosen_accounts_history_between_the_dates()
        Dim d As New DateTime(2031, 6, 9)
        Dim bank = Unique("Bank")
        Exec("insert into Setup_Accounts (Account,Balance,delete_flag) values (@p0,0,'0')", bank)
        Dim aId = Db.Scalar("select ID from Setup_Accounts where Account=@p0", bank)
        Dim ins = "insert into Bank_History (Warehouse,Remarks,Entry_date,Debit,Credit,balance_before,balance_after,Reference,S_ID,R_ID,A_ID) values ('Main',@p0,@p1,@p2,@p3,@p4,@p5,'RV',0,@p6,@p7)"
        Exec(ins, "card 1", d.AddHours(9), 300, 0, 1000, 1300, "11", aId)
        Exec(ins, "card 2", d.AddHours(15), 0, 200, 1300, 1100, "12", aId)
        Exec(ins, "before", d.AddDays(-1), 100, 0, 900, 1000, "10", aId)

        Dim main = Ui.OpenMain("2")
        Ui.Click(main.MI_Reports_MR_BankStatement)
        Dim f = Forms.Frm_Reports_Bank_Account_History
        Assert.Contains("Bank account is mandatory", Ui.Click(f.B_Load))
        Ui.Run(Sub()
                   f.CB_Account.SelectedItem = bank
                   f.DTP_From.Value = d
                   f.DTP_TO.Value = d
               End Sub)
        Assert.Empty(Ui.Click(f.B_Load))
        Assert.Equal({"11", "12"}, GridColumn(f.DG, "R_ID"))
        Assert.Equal(1000D, CDec(f.T_Brought_Forward.Text))
        Ui.Pump(200) : Ui.Screenshot("/tmp/parti1_bank.png")
        CloseAll(f)
    End Sub

#End Region

#Region "I2 sales report, I4 sales summary"

    <Fact>
    Public Sub Sales_report_lists_the_lines_totals_them_and_prints_them()
        Dim d As New DateTime(2031, 7, 14)
        Dim c = NewClient(Unique("SalC"))
        Dim a = NewItem(Unique("SalA"), 40, 120), b = NewItem(Unique("SalB"), 10, 60)
        NewSale(c, d.AddHours(10), 0, New Object() {a, 120D, 40D, 1D, "SalA"})
        NewSale(c, d.AddHours(12), 50, New Object() {b, 60D, 10D, 2D, "SalB"})
        Dim main = Ui.OpenMain("2")
        Ui.Click(main.SalesReportToolStripMenuItem)
        Dim f = Forms.Frm_Reports_Sales
        Ui.Run(Sub()
                   f.DTP_From.Value = d
                   f.DTP_TO.Value = d
                   f.RB_Stock.Checked = True
               End Sub)
        Assert.Empty(Ui.Click(f.B_Load_Details))
        Assert.Equal(2, f.DG.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        ' 120 + 60 less 50% = 150 after discount; qty 1 + 2
        Assert.Equal("150.00", f.T_CASH.Text)
        Assert.Equal("3", f.T_Total_Qty.Text)
        Assert.Equal("30.00", f.T_Discounted_Amounts.Text)
        Ui.Pump(200) : Ui.Screenshot("/tmp/parti1_sales.png")

        Ui.Click(f.B_Print)
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Z_Sales_Report_Details")))
        Assert.Equal("150.00", Db.Scalar("select Total_Sales from Z_Sales_Report").ToString().Trim())
        Dim printForm As Form = If(main.Dynamic_Print_Layouts.Trim() = "1", CType(Forms.Frm_Print_Sales_Details_Dynamic, Form), Forms.Frm_Print_Sales_Details)
        Assert.True(printForm.Visible)
        Assert.Contains(ViewerRows(printForm), Function(r) r.Contains("SalB"))
        CloseAll(printForm)

        ' a description typed in the filter: its line only, and the header keeps the text
        Ui.Run(Sub() f.T_Description.Text = "SalB")
        Assert.Empty(Ui.Click(f.B_Load_Details))
        Assert.Equal({"SalB"}, GridColumn(f.DG, "Description"))
        Assert.Empty(Ui.Click(f.B_Print))
        Assert.Equal("SalB", Db.Scalar("select Filter from Z_Sales_Report").ToString())
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Z_Sales_Report_Details")))
        printForm = If(main.Dynamic_Print_Layouts.Trim() = "1", CType(Forms.Frm_Print_Sales_Details_Dynamic, Form), Forms.Frm_Print_Sales_Details)
        Assert.Contains(ViewerRows(printForm), Function(r) r.Contains("SalB"))
        CloseAll(printForm)
        Ui.Run(Sub() f.T_Description.Text = "")

        ' item groups, printed
        Assert.Empty(Ui.Click(f.B_Grouped_Items))
        Assert.Equal({"SalA", "SalB"}, GridColumn(f.DG, "DESCRIPTION").OrderBy(Function(x) x).ToArray())
        Ui.Click(f.B_Print)
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Z_Sales_Report_Details")))
        Dim groupsForm As Form = If(main.Dynamic_Print_Layouts.Trim() = "1", CType(Forms.Frm_Print_Sales_Group_Dynamic, Form), Forms.Frm_Print_Sales_Groups)
        Assert.True(groupsForm.Visible)
        CloseAll(groupsForm)

        ' per therapist and per employee
        Assert.Empty(Ui.Click(f.B_Therapist))
        Assert.Equal({"PartI1 Staff"}, GridColumn(f.DG, "Therapist"))
        Assert.Equal("180.00", f.T_CASH.Text)
        Assert.False(f.B_Print.Visible)
        Assert.Empty(Ui.Click(f.B_Employee))
        Assert.Equal({"ADMIN"}, GridColumn(f.DG, "Employee").Distinct().ToArray())
        ' printed through the groups layout, the employee is the line's description
        Ui.Click(f.B_Print)
        Assert.Equal("ADMIN", Db.Scalar("select max(Description) from Z_Sales_Report_Details").ToString())
        CloseAll(groupsForm)

        ' CSV export of the lines
        Assert.Empty(Ui.Click(f.B_Load_Export))
        Assert.Contains("Export Successfully Done.", Ui.Click(f.B_Export))
        Dim dir = Configuration.ConfigurationManager.AppSettings.Get("Export_CSV_Directory")
        Dim csv = New IO.DirectoryInfo(dir).GetFiles("SALES_REPORT_*.csv").OrderByDescending(Function(x) x.LastWriteTime).First()
        Dim text = IO.File.ReadAllText(csv.FullName)
        Assert.Contains("SalA", text)
        Assert.Contains("SalB", text)
        CloseAll(f)
    End Sub

    ''' <summary>Help > Admin Portal turns the dynamic layouts on: each print form loads the layout file the counter's
    ''' Setup_Crystal_Reports row names (blank placeholders from scripts/stand-ins.sh) and shows the report's data.</summary>
    <Fact>
    Public Sub Dynamic_layouts_show_the_sales_expense_cash_and_invoice_reports()
        Dim d As New DateTime(2032, 4, 20)
        Dim cName = Unique("DynC")
        Dim c = NewClient(cName)
        Dim a = NewItem(Unique("DynA"), 5, 30), b = NewItem(Unique("DynB"), 5, 20)
        Dim oid = NewSale(c, d.AddHours(10), 0, New Object() {a, 30D, 5D, 1D, "DynA"}, New Object() {b, 40D, 5D, 2D, "DynB"})
        ' the day and shift the re-print reads the lines by
        Exec("update Order_Main set Operation_Day=@p1,Operation_Day_Order_Id=1,Shift_ID=1 where O_ID=@p0; update Order_Details set Operation_Day=@p1,Operation_Day_Order_Id=1,Shift_ID=1 where O_ID=@p0", oid, d)
        Exec("insert into Suppliers (Name,Type,account_balance,Phone,mobile,email,address,Active_Date,remarks,MOF,delete_Flag) values (@p0,'Supplier',0,'01','03','','Beirut',GETDATE(),'','','0')", cName & "S")
        Exec("insert into Expenses (E_ID,Entry_Date,Value_Date,delete_flag,Amount_LBP,Amount_USd,Rate,Expense_Type,modified_by,Remarks,S_ID,Total,Warehouse) values (91,@p0,@p0,'0',0,15,1,'Rent','ADMIN','dyn rent',@p1,15,'Main')", d, Db.Scalar("select max(ID) from Suppliers where Name=@p0", cName & "S"))
        Exec("insert into Payment_Details (Warehouse,Receipt_Number,C_ID,O_Date,Type,Amount_USD,Amount_LBP,Exchange_Rate,Total_Amount,Total) values ('Main',41,@p0,@p1,'CASH',70,0,1,70,70)", c, d.AddHours(11))
        Dim main = Ui.OpenMain("2")
        Ui.Click(main.MI_Admin_Portal)
        Dim portal = Forms.Frm_Admin_Portal
        Dim shows = Sub(form As Form, text As String)
                        Assert.True(form.Visible, form.Name)
                        Ui.Pump(200) : Ui.Screenshot("/tmp/parti1_" & form.Name & ".png")
                        Assert.Contains(ViewerRows(form), Function(r) r.Contains(text))
                        CloseAll(form)
                    End Sub
        Try
            Ui.Run(Sub() portal.CB_Dynamic_Print_out.Checked = True)
            Ui.Click(portal.B_Update_Dynamic_Print_Layout)
            Ui.Click(main.SalesReportToolStripMenuItem)
            Dim f = Forms.Frm_Reports_Sales
            Ui.Run(Sub()
                       f.DTP_From.Value = d
                       f.DTP_TO.Value = d
                   End Sub)
            Ui.Click(f.B_Load_Details) : Assert.Empty(Ui.Click(f.B_Print))
            shows(Forms.Frm_Print_Sales_Details_Dynamic, "DynB")
            Ui.Click(f.B_Grouped_Items) : Assert.Empty(Ui.Click(f.B_Print))
            shows(Forms.Frm_Print_Sales_Group_Dynamic, "DynA")
            Ui.Click(f.B_Load_Sales_Summary) : Assert.Empty(Ui.Click(f.B_Print))
            shows(Forms.Frm_Print_Sales_Summary_Dynamic, "70")
            CloseAll(f)

            Ui.Click(main.ExpensesReportToolStripMenuItem)
            Dim e = Forms.Frm_Reports_Expenses
            Ui.Run(Sub()
                       e.DTP_From.Value = d
                       e.DTP_TO.Value = d
                   End Sub)
            Ui.Click(e.Button1) : Assert.Empty(Ui.Click(e.B_Print))
            shows(Forms.Frm_Print_Expenses_Dynamic, "dyn rent")
            CloseAll(e)

            Ui.Click(main.ReceivablesReportToolStripMenuItem1)
            Dim r = Forms.Frm_Reports_Receivables_Date_Range
            Ui.Run(Sub()
                       r.DTP_From.Value = d
                       r.DTP_TO.Value = d
                       r.RB_All.Checked = True
                   End Sub)
            Ui.Click(r.B_Search) : Assert.Empty(Ui.Click(r.B_Print_Report))
            shows(Forms.Frm_Print_Cash_Report_Dynamic, cName)
            CloseAll(r)

            ' Operations > Re-Print Order: the invoice in its dynamic layout
            Ui.Click(main.RePrintInvoiceToolStripMenuItem)
            Dim look = Forms.Frm_lookUp_Invoice
            Ui.Run(Sub()
                       look.T_Invoice_Number.Text = oid.ToString()
                       look.Button2.PerformClick()
                   End Sub)
            Ui.Run(Sub()
                       look.DG.ClearSelection()
                       look.DG.Rows(0).Selected = True
                       Raise(look, "DG_CellContentClick", look.DG, New DataGridViewCellEventArgs(0, 0))
                   End Sub)
            Assert.Empty(Ui.Click(Forms.Frm_Operation_Close_Order.B_Save_And_Close))
            shows(Forms.Frm_Print_Invoice_Dynamic, "DynB")
        Finally
            Ui.Run(Sub() portal.CB_Dynamic_Print_out.Checked = False)
            Ui.Click(portal.B_Update_Dynamic_Print_Layout)
            CloseAll(portal)
        End Try
    End Sub

    <Fact>
    Public Sub Sales_summary_counts_the_invoices_and_prints_the_summary()
        Dim d As New DateTime(2031, 8, 3)
        Dim c = NewClient(Unique("SumC"))
        Dim a = NewItem(Unique("SumA"), 5, 30)
        NewSale(c, d.AddHours(9), 0, New Object() {a, 30D, 5D, 1D, "SumA"})
        NewSale(c, d.AddHours(16), 0, New Object() {a, 45D, 5D, 1D, "SumA"})
        Dim main = Ui.OpenMain("2")
        Ui.Click(main.SalesSummaryToolStripMenuItem)
        Dim f = Forms.Frm_Reports_Sales_Summary
        Ui.Run(Sub()
                   f.DTP_From.Value = d
                   f.DTP_TO.Value = d
               End Sub)
        Assert.Empty(Ui.Click(f.B_Load_Details))
        Assert.Equal(75D, CDec(f.T_Sales.Text))
        Assert.Equal("2", f.T_Invoices.Text)
        Ui.Click(f.Button1)
        Assert.Equal(75D, CDec(Db.Scalar("select Sales from Z_Stats")))
        Assert.True(Forms.Frm_Print_Sales_Summary_View.Visible)
        CloseAll(Forms.Frm_Print_Sales_Summary_View, f)
    End Sub

#End Region

#Region "I7 funds statement, I20 statistics"

    <Fact>
    Public Sub Funds_statement_needs_an_account_and_brings_forward_the_first_balance()
        Dim d As New DateTime(2031, 9, 8)
        Dim note = Unique("FS")
        Dim ins = "insert into Fund_Statement (Warehouse,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values ('Main',@p0,@p1,@p2,@p3,@p4,@p5,'Cashier','Client RV',@p6,@p7,'3')"
        Exec(ins, "Fund 1", d.AddHours(9), 100, 0, 1000, 1100, "CASH", note)
        Exec(ins, "Fund 2", d.AddHours(10), 0, 40, 1100, 1060, "CASH", note)
        Exec(ins, "Fund 3", d.AddHours(11), 25, 0, 0, 25, "CHEQUES", note)
        Dim main = Ui.OpenMain("2")
        Ui.Click(main.MI_Reports_MR_Funds)
        Dim f = Forms.Frm_Reports_Fund_Statement
        Assert.Contains("Account is mandatory", Ui.Click(f.B_Load))
        Ui.Run(Sub()
                   f.CB_Account.SelectedItem = "CASH"
                   f.DTP_From.Value = d
                   f.DTP_TO.Value = d
               End Sub)
        Assert.Empty(Ui.Click(f.B_Load))
        Assert.Equal({"Fund 1", "Fund 2"}, GridColumn(f.DG, "Name"))
        ' the balance before the first line, not its credit
        Assert.Equal(1000D, CDec(f.T_Brought_Forward.Text))
        ' The same search on a machine whose dates read day first (en-GB) lists the same lines.
        Assert.Empty(InCulture("en-GB", Function() Ui.Click(f.B_Load)))
        Assert.Equal({"Fund 1", "Fund 2"}, GridColumn(f.DG, "Name"))
        CloseAll(f)
    End Sub

    <Fact>
    Public Sub Statistics_report_sums_sales_receipts_and_expenses_and_prints_them()
        Dim d As New DateTime(2031, 10, 5)
        Dim c = NewClient(Unique("StC"))
        Dim a = NewItem(Unique("StA"), 20, 80)
        NewSale(c, d.AddHours(10), 0, New Object() {a, 80D, 20D, 1D, "StA"}, New Object() {a, 80D, 20D, 1D, "StA"})
        Exec("insert into Expenses (E_ID,Entry_Date,Value_Date,delete_flag,Amount_LBP,Amount_USd,Expense_Type,modified_by,Remarks,Total,Warehouse) values (2,@p0,@p0,'0',0,25,'Rent','ADMIN','',25,'Main')", d)
        Exec("insert into Payment_Details (Warehouse,Receipt_Number,C_ID,O_Date,Type,Amount_USD,Amount_LBP,Total) values ('Main',2,@p0,@p1,'CASH',160,0,160)", c, d.AddHours(11))
        Dim main = Ui.OpenMain("2")
        Ui.Click(main.MI_Stats_Report_Half)
        Dim f = Forms.Frm_Reports_Statistics
        Ui.Run(Sub()
                   f.DTP_From.Value = d
                   f.DTP_TO.Value = d
               End Sub)
        Assert.Empty(Ui.Click(f.B_Search))
        Assert.Equal(160D, CDec(f.T_Sales_Gross_Sales.Text))
        Ui.Pump(200) : Ui.Screenshot("/tmp/parti1_stats.png")
        ' The designer keeps B_Print hidden (nothing shows it); its handler is what the e-mail path runs.
        Assert.False(f.B_Print.Visible)
        Ui.Run(Sub() Raise(f, "B_Print_Click", f.B_Print, EventArgs.Empty))
        Assert.Equal(160D, CDec(Db.Scalar("select Sales from Z_stats")))
        Assert.Equal(135D, CDec(Db.Scalar("select Revenue_Perc from Z_stats")))
        Assert.True(Forms.Frm_Print_Stats.Visible)
        CloseAll(Forms.Frm_Print_Stats, f)
    End Sub

#End Region

#Region "I5 accounting export, I6 cash report, I11 expenses"

    <Fact>
    Public Sub Accounting_export_writes_the_days_lines_to_a_csv_file()
        Dim d As New DateTime(2031, 11, 4)
        Dim c = NewClient(Unique("ExpC"))
        Dim a = NewItem(Unique("ExpA"), 3, 15)
        Dim oid = NewSale(c, d.AddHours(10), 0, New Object() {a, 15D, 3D, 1D, "ExpA-line"}, New Object() {a, 30D, 3D, 2D, "ExpA-two"})
        Dim main = Ui.OpenMain("2")
        Ui.Click(main.MI_Reports_Accounting_Sales_Report)
        Dim f = Forms.Frm_Reports_Sales_Export_Accounting
        Ui.Run(Sub()
                   f.DTP_From.Value = d
                   f.DTP_TO.Value = d
                   f.RB_Stock.Checked = True
               End Sub)
        Assert.Empty(Ui.Click(f.B_Load_Export))
        Assert.Equal({"ExpA-line", "ExpA-two"}, GridColumn(f.DG, "Description").OrderBy(Function(x) x).ToArray())
        Dim dir = Configuration.ConfigurationManager.AppSettings.Get("Export_CSV_Directory")
        Dim msgs = Ui.Click(f.B_Export)
        Assert.Contains("Export Successfully Done.", msgs)
        Dim newest = New IO.DirectoryInfo(dir).GetFiles("*.csv").OrderByDescending(Function(x) x.LastWriteTime).First()
        Dim text = IO.File.ReadAllText(newest.FullName)
        Assert.Contains("ExpA-line", text)
        Assert.Contains("ExpA-two", text)
        ' Highlight Yes on a picked line is saved on that line only.
        Dim two = GridColumn(f.DG, "Description").IndexOf("ExpA-two")
        Ui.Run(Sub()
                   f.DG.ClearSelection()
                   f.DG.Rows(two).Selected = True
                   Raise(f, "DG_CellContentClick", f.DG, New DataGridViewCellEventArgs(0, two))
                   f.RB_Highlight_Yes.Checked = True
               End Sub)
        Ui.Click(f.Button5)
        Dim highlight = Function(line As String) Db.Scalar("select Highlight from Order_Details where O_ID=@p0 and Description=@p1", oid, line).ToString.Trim
        Assert.Equal("1", highlight("ExpA-two"))
        Assert.NotEqual("1", highlight("ExpA-line"))
        ' A service line (its Item_id names a service, which no stock item shares) is listed too.
        Dim service = CInt(Db.Scalar("select isnull(max(id),0)+1 from Stock"))
        Exec("insert into Order_Details (Warehouse,Employee,O_ID,O_Date,Item_id,Description,Price,Cost_Price,Qty,Total_Price,Item_Discount,final_price,Category,delete_flag,Type,C_ID) values ('Main','ADMIN',@p0,@p1,@p2,'ExpA-massage',20,0,1,20,0,20,'General','0','SERVICE',@p3)", oid, d.AddHours(10), service, c)
        Ui.Run(Sub() f.RB_All.Checked = True)
        Assert.Empty(Ui.Click(f.B_Load_Export))
        Assert.Contains("ExpA-massage", GridColumn(f.DG, "Description"))
        CloseAll(f)
    End Sub

    <Fact>
    Public Sub Cash_report_lists_receipts_and_payments_and_prints_them()
        Dim d As New DateTime(2031, 12, 1)
        Dim cName = Unique("CashC")
        Dim c = NewClient(cName)
        Exec("insert into Suppliers (Name,Type,account_balance,Phone,mobile,email,address,Active_Date,remarks,MOF,delete_Flag) values (@p0,'Supplier',0,'01','03','','Beirut',GETDATE(),'','','0')", cName & "S")
        Dim s = Db.Scalar("select max(ID) from Suppliers where Name=@p0", cName & "S")
        Exec("insert into Payment_Details (Warehouse,Receipt_Number,C_ID,O_Date,Type,Amount_USD,Amount_LBP,Exchange_Rate,Total_Amount,Total) values ('Main',31,@p0,@p1,'CASH',300,0,1,300,300)", c, d.AddHours(9))
        Exec("insert into Supplier_Payment_Details (Warehouse,Receipt_Number,Entry_Date,value_date,Amount_USD,Amount_Lbp,Currency_Rate,Payment_Type,S_ID,Name) values ('Main',32,@p0,@p0,120,0,1,'CASH',@p1,@p2)", d.AddHours(10), s, cName & "S")
        Dim main = Ui.OpenMain("2")
        Ui.Click(main.ReceivablesReportToolStripMenuItem1)
        Dim f = Forms.Frm_Reports_Receivables_Date_Range
        Ui.Run(Sub()
                   f.DTP_From.Value = d
                   f.DTP_TO.Value = d
                   f.RB_All.Checked = True
               End Sub)
        Assert.Empty(Ui.Click(f.B_Search))
        Assert.Equal(2, f.DG_Details.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Assert.Equal(180D, CDec(f.T_TOTAL_MONEY.Text))
        Ui.Pump(200) : Ui.Screenshot("/tmp/parti1_cash.png")
        Ui.Click(f.B_Print_Report)
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Z_Receivables")))
        Dim printForm As Form = If(main.Dynamic_Print_Layouts.Trim() = "1", CType(Forms.Frm_Print_Cash_Report_Dynamic, Form), Forms.Frm_Print_Receivables_Date_Range)
        Assert.True(printForm.Visible)
        Assert.Contains(ViewerRows(printForm), Function(r) r.Contains(cName))
        ' supplier payments only: each amount is stored under its own currency, and a day
        ' without cash payments totals 0
        Ui.Run(Sub() f.RB_PV.Checked = True)
        Assert.Empty(Ui.Click(f.B_Search))
        Ui.Click(f.B_Print_Report)
        Assert.Equal(120D, CDec(Db.Scalar("select Amount_USD from Z_Receivables")))
        Ui.Run(Sub() f.DTP_TO.Value = d.AddDays(1))
        Ui.Run(Sub() f.DTP_From.Value = d.AddDays(1))
        Assert.Empty(Ui.Click(f.B_Search))
        Assert.Equal(0D, CDec(f.T_TOTAL_MONEY.Text))
        CloseAll(printForm, f)
    End Sub

    <Fact>
    Public Sub Expenses_report_lists_and_totals_the_expenses_and_prints_them()
        Dim d As New DateTime(2032, 1, 12)
        Dim sName = Unique("ExpS")
        Exec("insert into Suppliers (Name,Type,account_balance,Phone,mobile,email,address,Active_Date,remarks,MOF,delete_Flag) values (@p0,'Supplier',0,'01','03','','Beirut',GETDATE(),'','','0')", sName)
        Dim s = Db.Scalar("select max(ID) from Suppliers where Name=@p0", sName)
        Dim ins = "insert into Expenses (E_ID,Entry_Date,Value_Date,delete_flag,Amount_LBP,Amount_USd,Rate,Expense_Type,modified_by,Remarks,S_ID,Total,Warehouse) values (@p0,@p1,@p1,'0',0,@p2,1,@p3,'ADMIN',@p4,@p5,@p2,'Main')"
        Exec(ins, 71, d, 55, "Rent", "rent jan", s)
        Exec(ins, 72, d, 20, "Power", "power jan", s)
        Exec(ins, 73, d.AddDays(1), 99, "Rent", "next day", s)
        Dim main = Ui.OpenMain("2")
        Ui.Click(main.ExpensesReportToolStripMenuItem)
        Dim f = Forms.Frm_Reports_Expenses
        Ui.Run(Sub()
                   f.DTP_From.Value = d
                   f.DTP_TO.Value = d
               End Sub)
        Assert.Empty(Ui.Click(f.Button1))
        Assert.Equal(75D, CDec(f.T_Total_USD.Text))
        Ui.Click(f.B_Print)
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Z_Expenses")))
        Dim printForm As Form = If(main.Dynamic_Print_Layouts.Trim() = "1", CType(Forms.Frm_Print_Expenses_Dynamic, Form), Forms.Frm_Print_Expenses_Simple)
        Assert.True(printForm.Visible)
        Assert.Contains(ViewerRows(printForm), Function(r) r.Contains("power jan"))
        CloseAll(printForm)
        Dim prints = Function() Application.OpenForms.Cast(Of Form).Where(Function(x) x.Visible AndAlso (TypeOf x Is POS.Frm_Print_Expenses_Simple OrElse TypeOf x Is POS.Frm_Print_Expenses_Dynamic)).ToArray()
        ' Day first (en-GB): the same expenses are listed, and printed with their own dates.
        Assert.Empty(InCulture("en-GB", Function() Ui.Click(f.Button1)))
        Assert.Equal(75D, CDec(f.T_Total_USD.Text))
        Assert.Empty(InCulture("en-GB", Function() Ui.Click(f.B_Print)))
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Z_Expenses where Date=@p0 and Date_From=@p0 and Date_To=@p0", d)))
        CloseAll(prints())
        ' Rows that can't be stored (amounts written with a decimal comma, fr-FR) print no report of fewer rows.
        InCulture("fr-FR", Function()
                               Ui.Click(f.Button1)
                               Return Ui.Click(f.B_Print)
                           End Function)
        Assert.True(prints().Length = 0 OrElse CInt(Db.Scalar("select count(*) from Z_Expenses")) = 2)
        CloseAll(prints())
        ' A grand total of a thousand or more ("1,174.00") is printed with every row.
        Exec(ins, 74, d.AddDays(2), 1000, "Rent", "deposit", s)
        Ui.Run(Sub() f.DTP_TO.Value = d.AddDays(2))
        Ui.Click(f.Button1)
        Assert.Empty(Ui.Click(f.B_Print))
        Assert.Equal(4, CInt(Db.Scalar("select count(*) from Z_Expenses")))
        Assert.NotEmpty(prints())
        CloseAll(prints())
        CloseAll(f)
    End Sub

#End Region

#Region "I21 full statistics, I22 charts"

    <Fact>
    Public Sub Full_statistics_report_nets_sales_cost_and_expenses()
        Dim d As New DateTime(2032, 2, 16)
        Dim c = NewClient(Unique("FullC"))
        Dim a = NewItem(Unique("FullA"), 10, 100)
        Dim oid = NewSale(c, d.AddHours(10), 0, New Object() {a, 100D, 10D, 3D, "FullA"})
        ' a return of one piece whose line was deleted again: it takes off neither sales nor cost
        Dim rn = CInt(Db.Scalar("select isnull(max(return_number),0)+1 from Order_return"))
        Exec("insert into Order_return (return_number,Invoice_Number,Entry_Date,C_ID,discount,Total,Warehouse) values (@p0,@p1,@p2,@p3,0,0,'Main')", rn, oid, d.AddHours(12), c)
        Exec("insert into Order_return_details (return_number,Invoice_Number,Entry_Date,Qty,final_price,delete_flag,OD_ID,Item_ID) values (@p0,@p1,@p2,1,100,'1',@p3,@p4)", rn, oid, d.AddHours(12), Db.Scalar("select max(ID) from Order_Details where O_ID=@p0", oid), a)
        Exec("insert into Expenses (E_ID,Entry_Date,Value_Date,delete_flag,Amount_LBP,Amount_USd,Expense_Type,modified_by,Remarks,Total,Warehouse) values (81,@p0,@p0,'0',0,12,'Rent','ADMIN','',12,'Main')", d)
        ' a refund paid in LBP on a day without LBP cash receipts
        Exec("insert into Payment_Details (Warehouse,Receipt_Number,C_ID,O_Date,Type,Amount_USD,Amount_LBP,Total) values ('Main',8,@p0,@p1,'RETURN',0,45000,0)", c, d.AddHours(11))
        Dim main = Ui.OpenMain("2")
        Ui.Click(main.StatisticsReportFullToolStripMenuItem)
        Dim f = Forms.Frm_Reports_Statistics_Full
        Ui.Run(Sub()
                   f.DTP_From.Value = d
                   f.DTP_TO.Value = d
               End Sub)
        Assert.Empty(Ui.Click(f.B_Search))
        Assert.Equal(100D, CDec(f.T_Sales_Gross_Sales.Text))
        Assert.Equal(30D, CDec(f.T_Total_Cost.Text))
        Assert.Equal(70D, CDec(f.T_Revenues.Text))
        Assert.Equal(45000D, CDec(f.T_Total_LBP_Cash.Text))
        Ui.Pump(200) : Ui.Screenshot("/tmp/parti1_full.png")
        CloseAll(f)
    End Sub

    <Fact>
    Public Sub Statistics_charts_rank_the_clients_by_sales()
        Dim d As New DateTime(2032, 3, 22)
        Dim big = Unique("TopBig"), small = Unique("TopSmall")
        Dim cb = NewClient(big), cs = NewClient(small)
        Dim a = NewItem(Unique("TopA"), 1, 10)
        For Each pair In {Tuple.Create(cb, 500D, 9), Tuple.Create(cs, 70D, 11), Tuple.Create(cb, 200D, 13)}
            Dim oid = NewSale(pair.Item1, d.AddHours(pair.Item3), 0, New Object() {a, pair.Item2, 1D, 1D, "TopA"})
            Exec("update Order_Main set Total=@p0 where O_ID=@p1", pair.Item2, oid)
        Next
        Dim main = Ui.OpenMain("2")
        Ui.Click(main.MI_Charts)
        Dim f = Forms.Frm_Statistics_Sales
        Ui.Run(Sub()
                   f.DTP_From.Value = d
                   f.DTP_TO.Value = d
               End Sub)
        Assert.Empty(Ui.Click(f.B_Search))
        ' monthly sales: one month, 770
        Assert.Equal(770D, CDec(Db.Scalar("select sum(Total) from Z_stats_Sales")))
        ' top clients (their tab): one line per client, the biggest first
        Ui.Run(Sub() f.TabControl1.SelectedTab = CType(f.CrystalReportViewer2.Parent, TabPage))
        Dim top = ViewerRows(f.CrystalReportViewer2)
        Assert.Equal(2, top.Count)
        Assert.StartsWith("700", top(0))
        Assert.Contains(big, top(0))
        Assert.Contains(small, top(1))
        Ui.Pump(200) : Ui.Screenshot("/tmp/parti1_charts.png")
        ' A search that fails (totals written with a decimal comma, fr-FR) leaves the next one working,
        ' and on a machine whose dates read day first (en-GB) that one finds the same sales.
        Record.Exception(Sub() InCulture("fr-FR", Function() Ui.Click(f.B_Search)))
        Assert.Empty(InCulture("en-GB", Function() Ui.Click(f.B_Search)))
        Assert.Equal(770D, CDec(Db.Scalar("select sum(Total) from Z_stats_Sales")))
        CloseAll(f)
    End Sub

#End Region

End Class
