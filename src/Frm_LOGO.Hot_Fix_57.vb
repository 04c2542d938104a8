' Applies a fixed set of schema and data changes to the SQL Server database and records the
' outcome of each change in HF_LOG. Execute_HF_57 runs seven numbered sub-steps in order. It adds
' two money columns to Setup_Warehouses and fills their nulls, creates Warehouse_Fund_Statement,
' then adds and fills a TJS_CONFIG setting. Last, it creates Setup_Crystal_Reports and seeds it
' when it is empty. Each sub-step opens and closes the class-level con itself, then puts a log
' insert into the class-level sql_Statement and calls Create_DB_Version. A sub-step that throws is
' caught and logged as FAILURE, and the method carries on with the next one, so later steps can
' run against a partly applied schema.
Imports System.Data.SqlClient
Partial Public Class Frm_LOGO
    Inherits Form


    ''' <summary>
    ''' Takes no input and returns nothing; its results are the schema changes and the HF_LOG rows.
    ''' Some sub-steps depend on earlier ones: 2 updates the column that 1 adds, 5 fills the column
    ''' that 4 adds, and 7 seeds the table that 6 creates, so the blocks must keep this order. None
    ''' of sub-steps 1 to 6 checks whether its object already exists. On a second run the ALTER and
    ''' CREATE steps throw and are logged FAILURE, while the null-filling updates match no rows.
    ''' </summary>
    Sub Execute_HF_57()

        ' Sub-step 1. Cmd2 is declared inside each Try, so each block gets its own command and the
        ' same name can be reused in the next block.
        Try
            ' If Open itself throws, the Catch still runs and calls Close, which does nothing on a
            ' SqlConnection that is already closed, and then logs FAILURE for this sub-step.
            con.Open()
            ' numeric(18,2) holds up to 18 digits with 2 after the point, so the largest value is
            ' 9999999999999999.99. If the column already exists the ALTER throws and the Catch
            ' logs FAILURE. Existing rows hold null in the new column until sub-step 2 sets them.
            Dim Cmd2 As New SqlClient.SqlCommand("             
          
             Alter Table Setup_Warehouses
   Add Account_Secondary numeric(18,2)
   
            ", con)
            ' No transaction wraps this command, so a successful ALTER is already committed before
            ' its log row is written.
            Cmd2.ExecuteNonQuery()
            ' con is closed before the log call on both the success path and the Catch path, so
            ' Create_DB_Version is entered with con closed either way.
            con.Close()
            ' Entry_Date is the @Entry_Date parameter that Create_DB_Version adds. sql_Statement
            ' holds this log row at the moment Create_DB_Version is called.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.6','57'," & "'1'" & ",'Ok')"
            ' This call sits inside the Try, so an exception thrown from it also reaches the Catch
            ' below, which then records the same sub-step again, this time as FAILURE.
            Create_DB_Version()
        Catch ex As Exception
            ' The caught exception is not kept: HF_LOG gets only the status text, not the error
            ' message.
            con.Close()
            ' Same row as the success path except for Status. HF_SUB_ID is the quoted text '1',
            ' built by joining constant strings.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.6','57'," & "'1'" & ",'FAILURE')"
            Create_DB_Version()
        End Try

        ' Sub-step 2. The batch first sets null Account_Secondary values to zero; the string '0'
        ' is converted implicitly to numeric(18,2) and stored as 0.00.
        Try
            con.Open()
            Dim Cmd2 As New SqlClient.SqlCommand("             
          
               Update Setup_Warehouses set Account_Secondary ='0' where Account_Secondary is null;

                 Alter Table Setup_Warehouses
   Add Account_USD numeric(18,2);
   
            ", con)
            ' If this batch throws, the second command below never runs, so Account_USD keeps its
            ' nulls and the whole sub-step is logged FAILURE.
            Cmd2.ExecuteNonQuery()
            ' A command of its own: a batch is compiled whole, before its ALTER has added Account_USD.
            Cmd2.CommandText = "Update Setup_Warehouses Set Account_USD=0 where account_USD is null"
            ' Reuses Cmd2 with new text on the same open connection. The 0 here is numeric, while
            ' the update above uses the string '0'; both store 0.00.
            Cmd2.ExecuteNonQuery()
            con.Close()
            ' Ok is logged only when the first UPDATE, the ALTER and the second UPDATE all
            ' succeeded.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.6','57'," & "'2'" & ",'Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            ' One FAILURE row covers the whole sub-step, so HF_LOG does not show which of its
            ' statements failed.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.6','57'," & "'2'" & ",'FAILURE')"
            Create_DB_Version()
        End Try

        ' Sub-step 3 does not depend on sub-steps 1 and 2, so it still runs, and can succeed, when
        ' they failed.
        Try
            con.Open()
            ' ID is an identity starting at 1 and stepping by 1. Debit, Credit, Balance_Before and
            ' Balance_After use numeric(18,2), the same type as the Setup_Warehouses columns added
            ' above, and every column except ID allows null.
            Dim Cmd2 As New SqlClient.SqlCommand("             
           CREATE TABLE [dbo].[Warehouse_Fund_Statement](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[WH_ID] [numeric](18, 2) NULL,
	[Entry_Date] [datetime] NULL,
	[Debit] [numeric](18, 2) NULL,
	[Credit] [numeric](18, 2) NULL,
	[Balance_Before] [numeric](18, 2) NULL,
	[Balance_After] [numeric](18, 2) NULL,
	[Source] [nvarchar](50) NULL,
	[Action] [nvarchar](150) NULL,
	[Account] [nvarchar](50) NULL,
	[Notes] [nvarchar](550) NULL,
	[Priority] [int] NULL,
	[Name] [nvarchar](50) NULL,
	[Remarks] [nvarchar](500) NULL,
	[Employee] [nvarchar](50) NULL
) ON [PRIMARY]
               
   
            ", con)
            ' If Warehouse_Fund_Statement already exists, CREATE TABLE throws and the existing
            ' table and its rows are left untouched; only the FAILURE row records this.
            Cmd2.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.6','57'," & "'3'" & ",'Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.6','57'," & "'3'" & ",'FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            ' Adds the print-layout setting to TJS_CONFIG. Existing rows hold null in it
            ' until sub-step 5 fills them with '0'.
            Dim Cmd2 As New SqlClient.SqlCommand("             
          
          Alter Table TJS_CONFIG
          Add Dynamic_Print_Layouts char(10)
   
            ", con)
            ' Throws, and is logged FAILURE, when the column already exists; sub-step 5 runs
            ' either way.
            Cmd2.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.6','57'," & "'4'" & ",'Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.6','57'," & "'4'" & ",'FAILURE')"
            Create_DB_Version()
        End Try

        ' Sub-step 5 depends on sub-step 4: if Dynamic_Print_Layouts does not exist at all, this
        ' UPDATE throws and is logged FAILURE.
        Try
            con.Open()
            ' char(10) is fixed length, so with ANSI_PADDING on, as it is by default, '0' is
            ' stored and read back as '0' followed by nine spaces. SQL Server comparisons with =
            ' ignore trailing spaces, but .NET string comparisons of the read value do not.
            Dim Cmd2 As New SqlClient.SqlCommand("             
          
          Update TJS_CONFIG
          set Dynamic_Print_Layouts ='0' where Dynamic_Print_Layouts is Null
   
            ", con)
            ' Only rows that are still null are changed, so running this again changes no rows and
            ' still logs Ok.
            Cmd2.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.6','57'," & "'5'" & ",'Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.6','57'," & "'5'" & ",'FAILURE')"
            Create_DB_Version()
        End Try

        ' Sub-step 6 creates the table that sub-step 7 seeds: one row per Counter value, with a
        ' folder in Location and one report file name in each of the other columns.
        Try
            con.Open()
            ' Every column besides ID is nullable nvarchar: 50 characters for Counter and 500 for
            ' Location and each report column. A row can therefore be inserted with only some of
            ' its columns set.
            Dim Cmd2 As New SqlClient.SqlCommand("             
          
                        CREATE TABLE [dbo].[Setup_Crystal_Reports](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[Counter] [nvarchar](50) NULL,
	[Location] [nvarchar](500) NULL,
	[Invoice] [nvarchar](500) NULL,
	[Certificate] [nvarchar](500) NULL,
	[Certificate2] [nvarchar](500) NULL,
	[Client_RV_995] [nvarchar](500) NULL,
	[Client_RV] [nvarchar](500) NULL,
	[Gift_Voucher] [nvarchar](500) NULL,
	[Supplier_PV] [nvarchar](500) NULL,
	[Client_PV] [nvarchar](500) NULL,
	[Client_Details] [nvarchar](500) NULL,
	[Expense_PV] [nvarchar](500) NULL,
	[Inventory_Catalog] [nvarchar](500) NULL,
	[Inventory_Catalog_Images] [nvarchar](500) NULL,
	[Inventory_Catalog_WS] [nvarchar](500) NULL,
	[Inventory_Catalog_NO_Price] [nvarchar](500) NULL,
	[Inventory_Catalog_Customs] [nvarchar](500) NULL,
	[Inventory_Catalog_Lite] [nvarchar](500) NULL,
	[Inventory] [nvarchar](500) NULL,
	[Gems_Inventory] [nvarchar](500) NULL,
	[Gems_Catalog] [nvarchar](500) NULL,
	[Clients] [nvarchar](500) NULL,
	[Client_Statement] [nvarchar](500) NULL,
	[Client_Statement_995] [nvarchar](500) NULL,
	[Supplier_Statement] [nvarchar](500) NULL,
	[Suppliers] [nvarchar](500) NULL,
	[Consignment_Inventory] [nvarchar](500) NULL,
	[Consignment] [nvarchar](500) NULL,
	[PO_Gold] [nvarchar](500) NULL,
	[PO_Gems] [nvarchar](500) NULL,
	[PO_Diamonds] [nvarchar](500) NULL,
	[WholeSale] [nvarchar](500) NULL,
	[WholeSales_Detailed_Report] [nvarchar](500) NULL,
	[Transfer_To_Branch] [nvarchar](500) NULL,
	[Transfer_To_Branch_Gems] [nvarchar](500) NULL,
	[Sales_Report] [nvarchar](500) NULL,
	[Expense_Report] [nvarchar](500) NULL,
	[Quotation] [nvarchar](500) NULL,
	[Production_Order] [nvarchar](500) NULL,
	[Gold_Purchase] [nvarchar](500) NULL,
	[Return_Order] [nvarchar](500) NULL,
	[Item_Data_Sheet] [nvarchar](500) NULL,
	[Manufacturing_Giving_Slip] [nvarchar](500) NULL,
	[MO] [nvarchar](500) NULL,
	[SO] [nvarchar](500) NULL,
	[Other_Accounts] [nvarchar](500) NULL,
	[Payroll] [nvarchar](500) NULL,
	[Services_Report] [nvarchar](500) NULL,
	[Adjustments] [nvarchar](500) NULL,
	[Funds_Statement] [nvarchar](500) NULL,
	[Cash_Report] [nvarchar](500) NULL,
	[Bank_History] [nvarchar](500) NULL
) ON [PRIMARY]
   
            ", con)
            ' If the table already exists this throws and is logged FAILURE, but the count query
            ' below still runs and reads the existing table.
            Cmd2.ExecuteNonQuery()
            con.Close()
            ' Ok here means the table did not exist before this call.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.6','57'," & "'6'" & ",'Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.6','57'," & "'6'" & ",'FAILURE')"
            Create_DB_Version()
        End Try

        ' Seeding runs only when Setup_Crystal_Reports is empty, so running this method again adds
        ' no second set of rows and does not collide with the fixed IDs. This query has no
        ' Catch, so if the table does not exist the exception leaves the method (with the
        ' connection closed) and the later steps do not run.
        sql = "Select count(*) from Setup_Crystal_Reports "
        ' sql, cmd and adp are class-level members and are reassigned here, so any later code in
        ' the class that reads them sees this count query.
        cmd = New SqlClient.SqlCommand(sql, con)
        adp = New SqlClient.SqlDataAdapter(cmd)
        ' Fill gives this DataTable exactly one row with one column, because count(*) with no
        ' GROUP BY always returns one row, even for an empty table.
        Dim DS As New DataTable
        Try
            con.Open()
            ' ExecuteNonQuery runs the SELECT and hands back no rows; the count that is used comes
            ' from Fill on the next line, which runs the query again.
            adp.SelectCommand.ExecuteNonQuery()
            ' Fill leaves an already open connection open, so the Finally below is what closes it.
            adp.Fill(DS)
        Finally
            ' Runs on success and on error; on error the exception then leaves the method right
            ' after this line.
            con.Close()
        End Try
        ' count(*) comes back as an int and is compared with 0 through Object. A new, empty table
        ' gives 0 and seeding runs; a table with even one row skips it. When seeding is skipped,
        ' no HF_LOG row at all is written for sub-step 7, neither Ok nor FAILURE.
        If DS.Rows(0).ItemArray(0) = 0 Then
            ' Sub-step 7. IDENTITY_INSERT ON lets the batch supply IDs 1 to 7 itself instead of
            ' the identity, and only one table per session can have it on at a time. After
            ' explicit values larger than the current identity, SQL Server moves the identity past
            ' them, so the next row added without an ID gets 8.
            Try
                con.Open()
                ' Rows 1 to 6 get Counter1 to Counter6 and row 7 gets Support. All seven rows
                ' share the same Location folder, which ends in a backslash, and the same file
                ' names. VALUES match columns by position, and some file names differ from their
                ' column names. For example, Transfer_To_Branch gets
                ' CR_Transfer_Between_Branches.rpt, Return_Order gets CR_Sales_Return.rpt,
                ' Expense_Report gets CR_Expenses.rpt, Gems_Catalog gets
                ' CR_Gems_Inventory_Catalog.rpt and Funds_Statement gets CR_Fund_Statement.rpt.
                Dim Cmd2 As New SqlClient.SqlCommand("
               SET IDENTITY_INSERT [dbo].[Setup_Crystal_Reports] ON 
INSERT [dbo].[Setup_Crystal_Reports] ([ID], [Counter], [Location], [Invoice], [Certificate], [Certificate2], [Client_RV_995], [Client_RV], [Gift_Voucher], [Supplier_PV], [Client_PV], [Client_Details], [Expense_PV], [Inventory_Catalog], [Inventory_Catalog_Images], [Inventory_Catalog_WS], [Inventory_Catalog_NO_Price], [Inventory_Catalog_Customs], [Inventory_Catalog_Lite], [Inventory], [Gems_Inventory], [Gems_Catalog], [Clients], [Client_Statement], [Client_Statement_995], [Supplier_Statement], [Suppliers], [Consignment_Inventory], [Consignment], [PO_Gold], [PO_Gems], [PO_Diamonds], [WholeSale], [WholeSales_Detailed_Report], [Transfer_To_Branch], [Transfer_To_Branch_Gems], [Sales_Report], [Expense_Report], [Quotation], [Production_Order], [Gold_Purchase], [Return_Order], [Item_Data_Sheet], [Manufacturing_Giving_Slip], [MO], [SO], [Other_Accounts], [Payroll], [Services_Report], [Adjustments], [Funds_Statement], [Cash_Report], [Bank_History]) VALUES (CAST(1 AS Numeric(18, 0)), N'Counter1', N'C:\Backoffice\Crystal_Reports\Dynamic_Reports\', N'CR_Invoice.rpt', N'CR_Certificate.rpt', N'CR_Certificate2.rpt', N'CR_Client_RV_995.rpt', N'CR_Client_RV.rpt', N'CR_Gift_Voucher.rpt', N'CR_Supplier_PV.rpt', N'CR_Client_PV.rpt', N'CR_Client_Details.rpt', N'CR_Expense_PV.rpt', N'CR_Inventory_Catalog.rpt', N'CR_Inventory_Catalog_Images.rpt', N'CR_Inventory_Catalog_WS.rpt', N'CR_Inventory_Catalog_No_Price.rpt', N'CR_Inventory_Catalog_Customs.rpt', N'CR_Catalog_Lite.rpt', N'CR_Inventory.rpt', N'CR_Gems_Inventory.rpt', N'CR_Gems_Inventory_Catalog.rpt', N'CR_Clients.rpt', N'CR_Client_Statement.rpt', N'CR_Client_Statement_995.rpt', N'CR_Supplier_Statement.rpt', N'CR_Suppliers.rpt', N'CR_Consignment_Inventory.rpt', N'CR_Consignment.rpt', N'CR_PO_GOLD.rpt', N'CR_PO_Gems.rpt', N'CR_PO_Diamonds.rpt', N'CR_WholeSale.rpt', N'CR_WholeSales_Detailed_Report.rpt', N'CR_Transfer_Between_Branches.rpt', N'CR_Transfer_To_Branch_Gems.rpt', N'CR_Sales_Report.rpt', N'CR_Expenses.rpt', N'CR_Quotation.rpt', N'CR_Production_Order.rpt', N'CR_Gold_Purchase.rpt', N'CR_Sales_Return.rpt', N'CR_Item_Data_Sheet.rpt', N'CR_Manufacturing_Giving_Slip.rpt', N'CR_MO.rpt', N'CR_SO.rpt', N'CR_Other_Accounts.rpt', N'CR_Payroll.rpt', N'CR_Services_Report.rpt', N'CR_Adjustments.rpt', N'CR_Fund_Statement.rpt', N'CR_Cash_Report.rpt', N'CR_Bank_History.rpt')
INSERT [dbo].[Setup_Crystal_Reports] ([ID], [Counter], [Location], [Invoice], [Certificate], [Certificate2], [Client_RV_995], [Client_RV], [Gift_Voucher], [Supplier_PV], [Client_PV], [Client_Details], [Expense_PV], [Inventory_Catalog], [Inventory_Catalog_Images], [Inventory_Catalog_WS], [Inventory_Catalog_NO_Price], [Inventory_Catalog_Customs], [Inventory_Catalog_Lite], [Inventory], [Gems_Inventory], [Gems_Catalog], [Clients], [Client_Statement], [Client_Statement_995], [Supplier_Statement], [Suppliers], [Consignment_Inventory], [Consignment], [PO_Gold], [PO_Gems], [PO_Diamonds], [WholeSale], [WholeSales_Detailed_Report], [Transfer_To_Branch], [Transfer_To_Branch_Gems], [Sales_Report], [Expense_Report], [Quotation], [Production_Order], [Gold_Purchase], [Return_Order], [Item_Data_Sheet], [Manufacturing_Giving_Slip], [MO], [SO], [Other_Accounts], [Payroll], [Services_Report], [Adjustments], [Funds_Statement], [Cash_Report], [Bank_History]) VALUES (CAST(2 AS Numeric(18, 0)), N'Counter2', N'C:\Backoffice\Crystal_Reports\Dynamic_Reports\', N'CR_Invoice.rpt', N'CR_Certificate.rpt', N'CR_Certificate2.rpt', N'CR_Client_RV_995.rpt', N'CR_Client_RV.rpt', N'CR_Gift_Voucher.rpt', N'CR_Supplier_PV.rpt', N'CR_Client_PV.rpt', N'CR_Client_Details.rpt', N'CR_Expense_PV.rpt', N'CR_Inventory_Catalog.rpt', N'CR_Inventory_Catalog_Images.rpt', N'CR_Inventory_Catalog_WS.rpt', N'CR_Inventory_Catalog_No_Price.rpt', N'CR_Inventory_Catalog_Customs.rpt', N'CR_Catalog_Lite.rpt', N'CR_Inventory.rpt', N'CR_Gems_Inventory.rpt', N'CR_Gems_Inventory_Catalog.rpt', N'CR_Clients.rpt', N'CR_Client_Statement.rpt', N'CR_Client_Statement_995.rpt', N'CR_Supplier_Statement.rpt', N'CR_Suppliers.rpt', N'CR_Consignment_Inventory.rpt', N'CR_Consignment.rpt', N'CR_PO_GOLD.rpt', N'CR_PO_Gems.rpt', N'CR_PO_Diamonds.rpt', N'CR_WholeSale.rpt', N'CR_WholeSales_Detailed_Report.rpt', N'CR_Transfer_Between_Branches.rpt', N'CR_Transfer_To_Branch_Gems.rpt', N'CR_Sales_Report.rpt', N'CR_Expenses.rpt', N'CR_Quotation.rpt', N'CR_Production_Order.rpt', N'CR_Gold_Purchase.rpt', N'CR_Sales_Return.rpt', N'CR_Item_Data_Sheet.rpt', N'CR_Manufacturing_Giving_Slip.rpt', N'CR_MO.rpt', N'CR_SO.rpt', N'CR_Other_Accounts.rpt', N'CR_Payroll.rpt', N'CR_Services_Report.rpt', N'CR_Adjustments.rpt', N'CR_Fund_Statement.rpt', N'CR_Cash_Report.rpt', N'CR_Bank_History.rpt')
INSERT [dbo].[Setup_Crystal_Reports] ([ID], [Counter], [Location], [Invoice], [Certificate], [Certificate2], [Client_RV_995], [Client_RV], [Gift_Voucher], [Supplier_PV], [Client_PV], [Client_Details], [Expense_PV], [Inventory_Catalog], [Inventory_Catalog_Images], [Inventory_Catalog_WS], [Inventory_Catalog_NO_Price], [Inventory_Catalog_Customs], [Inventory_Catalog_Lite], [Inventory], [Gems_Inventory], [Gems_Catalog], [Clients], [Client_Statement], [Client_Statement_995], [Supplier_Statement], [Suppliers], [Consignment_Inventory], [Consignment], [PO_Gold], [PO_Gems], [PO_Diamonds], [WholeSale], [WholeSales_Detailed_Report], [Transfer_To_Branch], [Transfer_To_Branch_Gems], [Sales_Report], [Expense_Report], [Quotation], [Production_Order], [Gold_Purchase], [Return_Order], [Item_Data_Sheet], [Manufacturing_Giving_Slip], [MO], [SO], [Other_Accounts], [Payroll], [Services_Report], [Adjustments], [Funds_Statement], [Cash_Report], [Bank_History]) VALUES (CAST(3 AS Numeric(18, 0)), N'Counter3', N'C:\Backoffice\Crystal_Reports\Dynamic_Reports\', N'CR_Invoice.rpt', N'CR_Certificate.rpt', N'CR_Certificate2.rpt', N'CR_Client_RV_995.rpt', N'CR_Client_RV.rpt', N'CR_Gift_Voucher.rpt', N'CR_Supplier_PV.rpt', N'CR_Client_PV.rpt', N'CR_Client_Details.rpt', N'CR_Expense_PV.rpt', N'CR_Inventory_Catalog.rpt', N'CR_Inventory_Catalog_Images.rpt', N'CR_Inventory_Catalog_WS.rpt', N'CR_Inventory_Catalog_No_Price.rpt', N'CR_Inventory_Catalog_Customs.rpt', N'CR_Catalog_Lite.rpt', N'CR_Inventory.rpt', N'CR_Gems_Inventory.rpt', N'CR_Gems_Inventory_Catalog.rpt', N'CR_Clients.rpt', N'CR_Client_Statement.rpt', N'CR_Client_Statement_995.rpt', N'CR_Supplier_Statement.rpt', N'CR_Suppliers.rpt', N'CR_Consignment_Inventory.rpt', N'CR_Consignment.rpt', N'CR_PO_GOLD.rpt', N'CR_PO_Gems.rpt', N'CR_PO_Diamonds.rpt', N'CR_WholeSale.rpt', N'CR_WholeSales_Detailed_Report.rpt', N'CR_Transfer_Between_Branches.rpt', N'CR_Transfer_To_Branch_Gems.rpt', N'CR_Sales_Report.rpt', N'CR_Expenses.rpt', N'CR_Quotation.rpt', N'CR_Production_Order.rpt', N'CR_Gold_Purchase.rpt', N'CR_Sales_Return.rpt', N'CR_Item_Data_Sheet.rpt', N'CR_Manufacturing_Giving_Slip.rpt', N'CR_MO.rpt', N'CR_SO.rpt', N'CR_Other_Accounts.rpt', N'CR_Payroll.rpt', N'CR_Services_Report.rpt', N'CR_Adjustments.rpt', N'CR_Fund_Statement.rpt', N'CR_Cash_Report.rpt', N'CR_Bank_History.rpt')
INSERT [dbo].[Setup_Crystal_Reports] ([ID], [Counter], [Location], [Invoice], [Certificate], [Certificate2], [Client_RV_995], [Client_RV], [Gift_Voucher], [Supplier_PV], [Client_PV], [Client_Details], [Expense_PV], [Inventory_Catalog], [Inventory_Catalog_Images], [Inventory_Catalog_WS], [Inventory_Catalog_NO_Price], [Inventory_Catalog_Customs], [Inventory_Catalog_Lite], [Inventory], [Gems_Inventory], [Gems_Catalog], [Clients], [Client_Statement], [Client_Statement_995], [Supplier_Statement], [Suppliers], [Consignment_Inventory], [Consignment], [PO_Gold], [PO_Gems], [PO_Diamonds], [WholeSale], [WholeSales_Detailed_Report], [Transfer_To_Branch], [Transfer_To_Branch_Gems], [Sales_Report], [Expense_Report], [Quotation], [Production_Order], [Gold_Purchase], [Return_Order], [Item_Data_Sheet], [Manufacturing_Giving_Slip], [MO], [SO], [Other_Accounts], [Payroll], [Services_Report], [Adjustments], [Funds_Statement], [Cash_Report], [Bank_History]) VALUES (CAST(4 AS Numeric(18, 0)), N'Counter4', N'C:\Backoffice\Crystal_Reports\Dynamic_Reports\', N'CR_Invoice.rpt', N'CR_Certificate.rpt', N'CR_Certificate2.rpt', N'CR_Client_RV_995.rpt', N'CR_Client_RV.rpt', N'CR_Gift_Voucher.rpt', N'CR_Supplier_PV.rpt', N'CR_Client_PV.rpt', N'CR_Client_Details.rpt', N'CR_Expense_PV.rpt', N'CR_Inventory_Catalog.rpt', N'CR_Inventory_Catalog_Images.rpt', N'CR_Inventory_Catalog_WS.rpt', N'CR_Inventory_Catalog_No_Price.rpt', N'CR_Inventory_Catalog_Customs.rpt', N'CR_Catalog_Lite.rpt', N'CR_Inventory.rpt', N'CR_Gems_Inventory.rpt', N'CR_Gems_Inventory_Catalog.rpt', N'CR_Clients.rpt', N'CR_Client_Statement.rpt', N'CR_Client_Statement_995.rpt', N'CR_Supplier_Statement.rpt', N'CR_Suppliers.rpt', N'CR_Consignment_Inventory.rpt', N'CR_Consignment.rpt', N'CR_PO_GOLD.rpt', N'CR_PO_Gems.rpt', N'CR_PO_Diamonds.rpt', N'CR_WholeSale.rpt', N'CR_WholeSales_Detailed_Report.rpt', N'CR_Transfer_Between_Branches.rpt', N'CR_Transfer_To_Branch_Gems.rpt', N'CR_Sales_Report.rpt', N'CR_Expenses.rpt', N'CR_Quotation.rpt', N'CR_Production_Order.rpt', N'CR_Gold_Purchase.rpt', N'CR_Sales_Return.rpt', N'CR_Item_Data_Sheet.rpt', N'CR_Manufacturing_Giving_Slip.rpt', N'CR_MO.rpt', N'CR_SO.rpt', N'CR_Other_Accounts.rpt', N'CR_Payroll.rpt', N'CR_Services_Report.rpt', N'CR_Adjustments.rpt', N'CR_Fund_Statement.rpt', N'CR_Cash_Report.rpt', N'CR_Bank_History.rpt')
INSERT [dbo].[Setup_Crystal_Reports] ([ID], [Counter], [Location], [Invoice], [Certificate], [Certificate2], [Client_RV_995], [Client_RV], [Gift_Voucher], [Supplier_PV], [Client_PV], [Client_Details], [Expense_PV], [Inventory_Catalog], [Inventory_Catalog_Images], [Inventory_Catalog_WS], [Inventory_Catalog_NO_Price], [Inventory_Catalog_Customs], [Inventory_Catalog_Lite], [Inventory], [Gems_Inventory], [Gems_Catalog], [Clients], [Client_Statement], [Client_Statement_995], [Supplier_Statement], [Suppliers], [Consignment_Inventory], [Consignment], [PO_Gold], [PO_Gems], [PO_Diamonds], [WholeSale], [WholeSales_Detailed_Report], [Transfer_To_Branch], [Transfer_To_Branch_Gems], [Sales_Report], [Expense_Report], [Quotation], [Production_Order], [Gold_Purchase], [Return_Order], [Item_Data_Sheet], [Manufacturing_Giving_Slip], [MO], [SO], [Other_Accounts], [Payroll], [Services_Report], [Adjustments], [Funds_Statement], [Cash_Report], [Bank_History]) VALUES (CAST(5 AS Numeric(18, 0)), N'Counter5', N'C:\Backoffice\Crystal_Reports\Dynamic_Reports\', N'CR_Invoice.rpt', N'CR_Certificate.rpt', N'CR_Certificate2.rpt', N'CR_Client_RV_995.rpt', N'CR_Client_RV.rpt', N'CR_Gift_Voucher.rpt', N'CR_Supplier_PV.rpt', N'CR_Client_PV.rpt', N'CR_Client_Details.rpt', N'CR_Expense_PV.rpt', N'CR_Inventory_Catalog.rpt', N'CR_Inventory_Catalog_Images.rpt', N'CR_Inventory_Catalog_WS.rpt', N'CR_Inventory_Catalog_No_Price.rpt', N'CR_Inventory_Catalog_Customs.rpt', N'CR_Catalog_Lite.rpt', N'CR_Inventory.rpt', N'CR_Gems_Inventory.rpt', N'CR_Gems_Inventory_Catalog.rpt', N'CR_Clients.rpt', N'CR_Client_Statement.rpt', N'CR_Client_Statement_995.rpt', N'CR_Supplier_Statement.rpt', N'CR_Suppliers.rpt', N'CR_Consignment_Inventory.rpt', N'CR_Consignment.rpt', N'CR_PO_GOLD.rpt', N'CR_PO_Gems.rpt', N'CR_PO_Diamonds.rpt', N'CR_WholeSale.rpt', N'CR_WholeSales_Detailed_Report.rpt', N'CR_Transfer_Between_Branches.rpt', N'CR_Transfer_To_Branch_Gems.rpt', N'CR_Sales_Report.rpt', N'CR_Expenses.rpt', N'CR_Quotation.rpt', N'CR_Production_Order.rpt', N'CR_Gold_Purchase.rpt', N'CR_Sales_Return.rpt', N'CR_Item_Data_Sheet.rpt', N'CR_Manufacturing_Giving_Slip.rpt', N'CR_MO.rpt', N'CR_SO.rpt', N'CR_Other_Accounts.rpt', N'CR_Payroll.rpt', N'CR_Services_Report.rpt', N'CR_Adjustments.rpt', N'CR_Fund_Statement.rpt', N'CR_Cash_Report.rpt', N'CR_Bank_History.rpt')
INSERT [dbo].[Setup_Crystal_Reports] ([ID], [Counter], [Location], [Invoice], [Certificate], [Certificate2], [Client_RV_995], [Client_RV], [Gift_Voucher], [Supplier_PV], [Client_PV], [Client_Details], [Expense_PV], [Inventory_Catalog], [Inventory_Catalog_Images], [Inventory_Catalog_WS], [Inventory_Catalog_NO_Price], [Inventory_Catalog_Customs], [Inventory_Catalog_Lite], [Inventory], [Gems_Inventory], [Gems_Catalog], [Clients], [Client_Statement], [Client_Statement_995], [Supplier_Statement], [Suppliers], [Consignment_Inventory], [Consignment], [PO_Gold], [PO_Gems], [PO_Diamonds], [WholeSale], [WholeSales_Detailed_Report], [Transfer_To_Branch], [Transfer_To_Branch_Gems], [Sales_Report], [Expense_Report], [Quotation], [Production_Order], [Gold_Purchase], [Return_Order], [Item_Data_Sheet], [Manufacturing_Giving_Slip], [MO], [SO], [Other_Accounts], [Payroll], [Services_Report], [Adjustments], [Funds_Statement], [Cash_Report], [Bank_History]) VALUES (CAST(6 AS Numeric(18, 0)), N'Counter6', N'C:\Backoffice\Crystal_Reports\Dynamic_Reports\', N'CR_Invoice.rpt', N'CR_Certificate.rpt', N'CR_Certificate2.rpt', N'CR_Client_RV_995.rpt', N'CR_Client_RV.rpt', N'CR_Gift_Voucher.rpt', N'CR_Supplier_PV.rpt', N'CR_Client_PV.rpt', N'CR_Client_Details.rpt', N'CR_Expense_PV.rpt', N'CR_Inventory_Catalog.rpt', N'CR_Inventory_Catalog_Images.rpt', N'CR_Inventory_Catalog_WS.rpt', N'CR_Inventory_Catalog_No_Price.rpt', N'CR_Inventory_Catalog_Customs.rpt', N'CR_Catalog_Lite.rpt', N'CR_Inventory.rpt', N'CR_Gems_Inventory.rpt', N'CR_Gems_Inventory_Catalog.rpt', N'CR_Clients.rpt', N'CR_Client_Statement.rpt', N'CR_Client_Statement_995.rpt', N'CR_Supplier_Statement.rpt', N'CR_Suppliers.rpt', N'CR_Consignment_Inventory.rpt', N'CR_Consignment.rpt', N'CR_PO_GOLD.rpt', N'CR_PO_Gems.rpt', N'CR_PO_Diamonds.rpt', N'CR_WholeSale.rpt', N'CR_WholeSales_Detailed_Report.rpt', N'CR_Transfer_Between_Branches.rpt', N'CR_Transfer_To_Branch_Gems.rpt', N'CR_Sales_Report.rpt', N'CR_Expenses.rpt', N'CR_Quotation.rpt', N'CR_Production_Order.rpt', N'CR_Gold_Purchase.rpt', N'CR_Sales_Return.rpt', N'CR_Item_Data_Sheet.rpt', N'CR_Manufacturing_Giving_Slip.rpt', N'CR_MO.rpt', N'CR_SO.rpt', N'CR_Other_Accounts.rpt', N'CR_Payroll.rpt', N'CR_Services_Report.rpt', N'CR_Adjustments.rpt', N'CR_Fund_Statement.rpt', N'CR_Cash_Report.rpt', N'CR_Bank_History.rpt')
INSERT [dbo].[Setup_Crystal_Reports] ([ID], [Counter], [Location], [Invoice], [Certificate], [Certificate2], [Client_RV_995], [Client_RV], [Gift_Voucher], [Supplier_PV], [Client_PV], [Client_Details], [Expense_PV], [Inventory_Catalog], [Inventory_Catalog_Images], [Inventory_Catalog_WS], [Inventory_Catalog_NO_Price], [Inventory_Catalog_Customs], [Inventory_Catalog_Lite], [Inventory], [Gems_Inventory], [Gems_Catalog], [Clients], [Client_Statement], [Client_Statement_995], [Supplier_Statement], [Suppliers], [Consignment_Inventory], [Consignment], [PO_Gold], [PO_Gems], [PO_Diamonds], [WholeSale], [WholeSales_Detailed_Report], [Transfer_To_Branch], [Transfer_To_Branch_Gems], [Sales_Report], [Expense_Report], [Quotation], [Production_Order], [Gold_Purchase], [Return_Order], [Item_Data_Sheet], [Manufacturing_Giving_Slip], [MO], [SO], [Other_Accounts], [Payroll], [Services_Report], [Adjustments], [Funds_Statement], [Cash_Report], [Bank_History]) VALUES (CAST(7 AS Numeric(18, 0)), N'Support', N'C:\Backoffice\Crystal_Reports\Dynamic_Reports\', N'CR_Invoice.rpt', N'CR_Certificate.rpt', N'CR_Certificate2.rpt', N'CR_Client_RV_995.rpt', N'CR_Client_RV.rpt', N'CR_Gift_Voucher.rpt', N'CR_Supplier_PV.rpt', N'CR_Client_PV.rpt', N'CR_Client_Details.rpt', N'CR_Expense_PV.rpt', N'CR_Inventory_Catalog.rpt', N'CR_Inventory_Catalog_Images.rpt', N'CR_Inventory_Catalog_WS.rpt', N'CR_Inventory_Catalog_No_Price.rpt', N'CR_Inventory_Catalog_Customs.rpt', N'CR_Catalog_Lite.rpt', N'CR_Inventory.rpt', N'CR_Gems_Inventory.rpt', N'CR_Gems_Inventory_Catalog.rpt', N'CR_Clients.rpt', N'CR_Client_Statement.rpt', N'CR_Client_Statement_995.rpt', N'CR_Supplier_Statement.rpt', N'CR_Suppliers.rpt', N'CR_Consignment_Inventory.rpt', N'CR_Consignment.rpt', N'CR_PO_GOLD.rpt', N'CR_PO_Gems.rpt', N'CR_PO_Diamonds.rpt', N'CR_WholeSale.rpt', N'CR_WholeSales_Detailed_Report.rpt', N'CR_Transfer_Between_Branches.rpt', N'CR_Transfer_To_Branch_Gems.rpt', N'CR_Sales_Report.rpt', N'CR_Expenses.rpt', N'CR_Quotation.rpt', N'CR_Production_Order.rpt', N'CR_Gold_Purchase.rpt', N'CR_Sales_Return.rpt', N'CR_Item_Data_Sheet.rpt', N'CR_Manufacturing_Giving_Slip.rpt', N'CR_MO.rpt', N'CR_SO.rpt', N'CR_Other_Accounts.rpt', N'CR_Payroll.rpt', N'CR_Services_Report.rpt', N'CR_Adjustments.rpt', N'CR_Fund_Statement.rpt', N'CR_Cash_Report.rpt', N'CR_Bank_History.rpt')
SET IDENTITY_INSERT [dbo].[Setup_Crystal_Reports] OFF
                    ", con)
                ' No transaction wraps these INSERTs, so if one throws, the rows inserted before
                ' it stay. The table is then no longer empty, and on a later run the count check
                ' skips seeding completely.
                Cmd2.ExecuteNonQuery()
                con.Close()
                ' Ok is logged only when both SET statements and every INSERT succeeded.
                sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.6','57'," & "'7'" & ",'Ok')"
                Create_DB_Version()
            Catch ex As Exception
                con.Close()
                ' With this FAILURE row, the Ok row above and the skipped case, HF_LOG can show
                ' sub-step 7 as Ok, as FAILURE, or not at all.
                sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.6','57'," & "'7'" & ",'FAILURE')"
                Create_DB_Version()
            End Try
        End If

    End Sub

End Class
