Partial Class Frm_Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Main))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_New_User = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_User_Maintenance = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangePasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SwitchUserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogOutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MiscToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotePadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TherapistScheduleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Setup = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Setup_Exchange_Rate = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Setup_Funds = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Setup_Credit_Cards = New System.Windows.Forms.ToolStripMenuItem()
        Me.BanksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExpenseTypesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.MI_Stock = New System.Windows.Forms.ToolStripMenuItem()
        Me.CategoryToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Stock_General1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Stock_General2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Stock_General3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Stock_General4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BrandToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Stock_Choice1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        Me.BarcodePrefixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.SalesSourceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintersConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmailManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InvoiceDisplayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.MI_Setup_Services = New System.Windows.Forms.ToolStripMenuItem()
        Me.HeaderOfServicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServiceColumnsManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewServiceManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListOfServicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.MI_Setup_Services_Dynamic_Pricing = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator31 = New System.Windows.Forms.ToolStripSeparator()
        Me.MI_Service_Bundling = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Setup_Appointments = New System.Windows.Forms.ToolStripMenuItem()
        Me.TherpistsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TherapistsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RoomsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppointmentColumnsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TM_Setup_Reservations = New System.Windows.Forms.ToolStripMenuItem()
        Me.CategoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Repairs = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ServicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Clients_White_list = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Setup_Helpers = New System.Windows.Forms.ToolStripMenuItem()
        Me.SMSRemindersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Setup_Money_Transfer = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Setup_Money_Transfer_Type = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoneyTransferConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Daily_Management = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Start_Day = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.MI_Daily_Management_Therapist_Schedule = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Daily_Management_Report = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExpensesReportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesReportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatisticsReportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientDetailsToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceivablesReportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Sold_Items = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Daily_Stock_Sumary_Report = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManagementReportingSMSEmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.AccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewClientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateClientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClientDetailsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientStatementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientsConsumptionStatsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_SuppliersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewSupplierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateAccountInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Accounts_Other_Accounts = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Services_Accounts = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Accounts_Bank_Accounts = New System.Windows.Forms.ToolStripMenuItem()
        Me.WarehousesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Operations = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        Me.MI_Purchase_Order = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewPurchaseOrderToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdatePurchaseOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MovePOToStockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewPurchaseOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WarehouseTransferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockTransferToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Order_Management = New System.Windows.Forms.ToolStripMenuItem()
        Me.RePrintInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.MI_Order_Return = New System.Windows.Forms.ToolStripMenuItem()
        Me.RePrintOrderReturnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.OrderPaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TB_Consignment = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewOrderToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RePrintOrderToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator()
        Me.OrderManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator()
        Me.ConsignmentActionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Quotation = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Quotation_New = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Quotation_Management = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Quotation_Reprint = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Quotation_Move_To_Order = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Expenses = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_NewExpenseEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Delete_Expense = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClientsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewReceiptVoucherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RePrintReceiptVoucherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator33 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClientPVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewPaymentVoucherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReprintPaymentVoucherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Account_Credit_Note = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Adjustment = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdjustmentNewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.MI_Operations_Adjustment_CancelRVPV = New System.Windows.Forms.ToolStripMenuItem()
        Me.OverrideLoyaltyProgramSessionForClientToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApplySaleDiscountByBulkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReProcessPendingSMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.MI_Operations_Gift_Vouchers = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManageVouchersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Packages = New System.Windows.Forms.ToolStripMenuItem()
        Me.PackageManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator()
        Me.MI_Packages_Client_Sessions = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Operations_Helpers_Services = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Scheduled_Tasks = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewTaskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManageTasksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LicenseRenewalsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventoryValidationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartNewValidationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InventoryValidationToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckRemainingItemsReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Reports = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Manager_Report = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesArchiveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesSummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Reports_Accounting_Sales_Report = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReceivablesReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Reports_MR_Funds = New System.Windows.Forms.ToolStripMenuItem()
        Me.WarehouseFundsStatementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Reports_MR_BankStatement = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Reports_Repair_Orders = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Reports_OMT = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExpensesReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.PurchaseOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Reports_Stock_Report = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockTraceReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockExpiryLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.InvoiceReturnsReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.AdjustmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.MI_Stats_Report_Half = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatisticsReportFullToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Charts = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.MI_Reports_Cancelled_Appointments = New System.Windows.Forms.ToolStripMenuItem()
        Me.TM_Reports_Reservations_Log = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.MI_Reports_Transfered_Items_Branch = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Attendance = New System.Windows.Forms.ToolStripMenuItem()
        Me.AttendanceReportPerUserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CliensToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListOfClientsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientStatementToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator()
        Me.MI_Reports_Clients_sessions = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientsConsumptionStatsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.MI_AccountsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountStatementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Reports_Helpers_Report = New System.Windows.Forms.ToolStripMenuItem()
        Me.SMSRemindersToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Admin_Portal = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdminLayoutCustomizationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Maintenance = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.MI_Import_Data_From_Backup = New System.Windows.Forms.ToolStripMenuItem()
        Me.MI_Import_Stock_CSV = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportOtherContactsFromCSVFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator32 = New System.Windows.Forms.ToolStripSeparator()
        Me.RetrieveDeletedOrdersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadLatestVersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SwitchArabicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrenchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpanishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItalianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DanishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IndonesianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArabicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PortugueseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DG_Temp = New System.Windows.Forms.DataGridView()
        Me.T_Rate_usd = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_Operation_Day = New System.Windows.Forms.TextBox()
        Me.T_Operation_Day_Order_ID = New System.Windows.Forms.TextBox()
        Me.T_Shift_ID = New System.Windows.Forms.TextBox()
        Me.DG_Temp1 = New System.Windows.Forms.DataGridView()
        Me.T_Employee = New System.Windows.Forms.TextBox()
        Me.T_Clock_Temp = New System.Windows.Forms.TextBox()
        Me.T_CLOCK = New System.Windows.Forms.TextBox()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.T_Date_Time = New System.Windows.Forms.TextBox()
        Me.T_Name = New System.Windows.Forms.TextBox()
        Me.T_NUM = New System.Windows.Forms.TextBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.T_Buffer = New System.Windows.Forms.TextBox()
        Me.TIMER_Orders_Counter = New System.Windows.Forms.Timer(Me.components)
        Me.PB_DRASATEC = New System.Windows.Forms.PictureBox()
        Me.L_Unpaid_Orders = New System.Windows.Forms.Label()
        Me.L_Open_Orders = New System.Windows.Forms.Label()
        Me.P_Orders = New System.Windows.Forms.Panel()
        Me.L_General_3 = New System.Windows.Forms.Label()
        Me.L_General_2 = New System.Windows.Forms.Label()
        Me.L_General_1 = New System.Windows.Forms.Label()
        Me.L_Pending_SMS = New System.Windows.Forms.Label()
        Me.BP_Refresh = New System.Windows.Forms.Button()
        Me.L_Appt_All = New System.Windows.Forms.Label()
        Me.P_Appt = New System.Windows.Forms.Panel()
        Me.L_Appt_Checked_Out = New System.Windows.Forms.Label()
        Me.L_Appt_Checked_In = New System.Windows.Forms.Label()
        Me.L_Appt_Confirmed = New System.Windows.Forms.Label()
        Me.L_Backup = New System.Windows.Forms.Label()
        Me.B_SMS_REPORT = New System.Windows.Forms.Button()
        Me.B_Send_SMS = New System.Windows.Forms.Button()
        Me.P_Main_Image = New System.Windows.Forms.PictureBox()
        Me.P_Main = New System.Windows.Forms.Panel()
        Me.P7 = New System.Windows.Forms.Panel()
        Me.B_Reservations = New System.Windows.Forms.Button()
        Me.P6 = New System.Windows.Forms.Panel()
        Me.B_Check_Order_Status = New System.Windows.Forms.Button()
        Me.B_Check_Price = New System.Windows.Forms.Button()
        Me.P_Price = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.T_Weight = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_Price = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.T_Barcode = New System.Windows.Forms.TextBox()
        Me.P5 = New System.Windows.Forms.Panel()
        Me.B_New_Client = New System.Windows.Forms.Button()
        Me.P4 = New System.Windows.Forms.Panel()
        Me.B_New_Expense = New System.Windows.Forms.Button()
        Me.P2 = New System.Windows.Forms.Panel()
        Me.B_New_Appointment = New System.Windows.Forms.Button()
        Me.P3 = New System.Windows.Forms.Panel()
        Me.B_Order_Payment = New System.Windows.Forms.Button()
        Me.B_Account_Payment_Voucher = New System.Windows.Forms.Button()
        Me.B_Client_Receipt_Voucher = New System.Windows.Forms.Button()
        Me.B_Cash_Management = New System.Windows.Forms.Button()
        Me.P1 = New System.Windows.Forms.Panel()
        Me.B_Repair_Order = New System.Windows.Forms.Button()
        Me.B_Consignment_Actions = New System.Windows.Forms.Button()
        Me.B_Sales_Return = New System.Windows.Forms.Button()
        Me.B_Consignment_Open = New System.Windows.Forms.Button()
        Me.B_Consignment_New = New System.Windows.Forms.Button()
        Me.B_Sales_Open_Orders = New System.Windows.Forms.Button()
        Me.B_Sales_New = New System.Windows.Forms.Button()
        Me.B_Sales_Orders = New System.Windows.Forms.Button()
        Me.P_Order = New System.Windows.Forms.Panel()
        Me.B_O_Close = New System.Windows.Forms.Button()
        Me.P_O_Delivery = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.L_O_D_Delivered_By = New System.Windows.Forms.Label()
        Me.L_O_D_Delivery_Time = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.T_O_D_Notes = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.T_O_D_Delivered_To = New System.Windows.Forms.TextBox()
        Me.L_O_Delivery_Status = New System.Windows.Forms.Label()
        Me.L_O_Total = New System.Windows.Forms.Label()
        Me.L_O_Type = New System.Windows.Forms.Label()
        Me.L_O_Balance = New System.Windows.Forms.Label()
        Me.L_O_Status = New System.Windows.Forms.Label()
        Me.L_O_Client = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.T_O_Number = New System.Windows.Forms.TextBox()
        Me.B_Money_Transfer = New System.Windows.Forms.Button()
        Me.BP_Dashboard = New System.Windows.Forms.Button()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BB_TakeAway = New DevExpress.XtraBars.BarButtonItem()
        Me.BB_New_Delivery = New DevExpress.XtraBars.BarButtonItem()
        Me.BB_Open_Delivery = New DevExpress.XtraBars.BarButtonItem()
        Me.BB_Tables = New DevExpress.XtraBars.BarButtonItem()
        Me.BB_Open_Tables = New DevExpress.XtraBars.BarButtonItem()
        Me.BB_Order_Payment = New DevExpress.XtraBars.BarButtonItem()
        Me.BB_Exit = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BB_Client_RV = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BB_Account_PV = New DevExpress.XtraBars.BarButtonItem()
        Me.barButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.BarLargeButtonItem1 = New DevExpress.XtraBars.BarLargeButtonItem()
        Me.BB_RV = New DevExpress.XtraBars.BarButtonItem()
        Me.BB_PV = New DevExpress.XtraBars.BarButtonItem()
        Me.RadialMenu1 = New DevExpress.XtraBars.Ribbon.RadialMenu(Me.components)
        Me.DG_Therapist_Summary = New System.Windows.Forms.DataGridView()
        Me.CB_Template = New System.Windows.Forms.ComboBox()
        Me.L_My_Dashboard = New System.Windows.Forms.Label()
        Me.L_Refresh = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Temp1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_DRASATEC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_Orders.SuspendLayout()
        Me.P_Appt.SuspendLayout()
        CType(Me.P_Main_Image, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P_Main.SuspendLayout()
        Me.P7.SuspendLayout()
        Me.P6.SuspendLayout()
        Me.P_Price.SuspendLayout()
        Me.P5.SuspendLayout()
        Me.P4.SuspendLayout()
        Me.P2.SuspendLayout()
        Me.P3.SuspendLayout()
        Me.P1.SuspendLayout()
        Me.P_Order.SuspendLayout()
        Me.P_O_Delivery.SuspendLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadialMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_Therapist_Summary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Gotham Bold", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.MiscToolStripMenuItem, Me.MI_Setup, Me.MI_Daily_Management, Me.AccountsToolStripMenuItem, Me.MI_Operations, Me.MI_Reports, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(5, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1998, 37)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MI_New_User, Me.MI_User_Maintenance, Me.ChangePasswordToolStripMenuItem, Me.SwitchUserToolStripMenuItem, Me.LogOutToolStripMenuItem})
        Me.FileToolStripMenuItem.Image = CType(resources.GetObject("FileToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(92, 33)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'MI_New_User
        '
        Me.MI_New_User.Name = "MI_New_User"
        Me.MI_New_User.Size = New System.Drawing.Size(317, 34)
        Me.MI_New_User.Text = "New User"
        '
        'MI_User_Maintenance
        '
        Me.MI_User_Maintenance.Name = "MI_User_Maintenance"
        Me.MI_User_Maintenance.Size = New System.Drawing.Size(317, 34)
        Me.MI_User_Maintenance.Text = "User Maintenance"
        '
        'ChangePasswordToolStripMenuItem
        '
        Me.ChangePasswordToolStripMenuItem.Name = "ChangePasswordToolStripMenuItem"
        Me.ChangePasswordToolStripMenuItem.Size = New System.Drawing.Size(317, 34)
        Me.ChangePasswordToolStripMenuItem.Text = "Change Password"
        '
        'SwitchUserToolStripMenuItem
        '
        Me.SwitchUserToolStripMenuItem.Name = "SwitchUserToolStripMenuItem"
        Me.SwitchUserToolStripMenuItem.Size = New System.Drawing.Size(317, 34)
        Me.SwitchUserToolStripMenuItem.Text = "Switch User"
        '
        'LogOutToolStripMenuItem
        '
        Me.LogOutToolStripMenuItem.Name = "LogOutToolStripMenuItem"
        Me.LogOutToolStripMenuItem.Size = New System.Drawing.Size(317, 34)
        Me.LogOutToolStripMenuItem.Text = "Log Out"
        '
        'MiscToolStripMenuItem
        '
        Me.MiscToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CalculatorToolStripMenuItem, Me.NotePadToolStripMenuItem, Me.TherapistScheduleToolStripMenuItem})
        Me.MiscToolStripMenuItem.Image = CType(resources.GetObject("MiscToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MiscToolStripMenuItem.Name = "MiscToolStripMenuItem"
        Me.MiscToolStripMenuItem.Size = New System.Drawing.Size(111, 33)
        Me.MiscToolStripMenuItem.Text = "Tools"
        '
        'CalculatorToolStripMenuItem
        '
        Me.CalculatorToolStripMenuItem.Name = "CalculatorToolStripMenuItem"
        Me.CalculatorToolStripMenuItem.Size = New System.Drawing.Size(333, 34)
        Me.CalculatorToolStripMenuItem.Text = "Calculator"
        '
        'NotePadToolStripMenuItem
        '
        Me.NotePadToolStripMenuItem.Name = "NotePadToolStripMenuItem"
        Me.NotePadToolStripMenuItem.Size = New System.Drawing.Size(333, 34)
        Me.NotePadToolStripMenuItem.Text = "NotePad"
        '
        'TherapistScheduleToolStripMenuItem
        '
        Me.TherapistScheduleToolStripMenuItem.Name = "TherapistScheduleToolStripMenuItem"
        Me.TherapistScheduleToolStripMenuItem.Size = New System.Drawing.Size(333, 34)
        Me.TherapistScheduleToolStripMenuItem.Text = "Therapist Schedule"
        '
        'MI_Setup
        '
        Me.MI_Setup.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GroupsToolStripMenuItem, Me.MI_Setup_Exchange_Rate, Me.MI_Setup_Funds, Me.MI_Setup_Credit_Cards, Me.BanksToolStripMenuItem, Me.ExpenseTypesToolStripMenuItem, Me.ToolStripSeparator10, Me.MI_Stock, Me.ToolStripSeparator11, Me.SalesSourceToolStripMenuItem, Me.PrintersConfigurationToolStripMenuItem, Me.EmailManagementToolStripMenuItem, Me.InvoiceDisplayToolStripMenuItem, Me.ToolStripSeparator9, Me.MI_Setup_Services, Me.MI_Setup_Appointments, Me.TM_Setup_Reservations, Me.MI_Repairs, Me.MI_Clients_White_list, Me.MI_Setup_Helpers, Me.MI_Setup_Money_Transfer})
        Me.MI_Setup.Image = CType(resources.GetObject("MI_Setup.Image"), System.Drawing.Image)
        Me.MI_Setup.Name = "MI_Setup"
        Me.MI_Setup.Size = New System.Drawing.Size(118, 33)
        Me.MI_Setup.Text = "Setup"
        '
        'GroupsToolStripMenuItem
        '
        Me.GroupsToolStripMenuItem.Name = "GroupsToolStripMenuItem"
        Me.GroupsToolStripMenuItem.Size = New System.Drawing.Size(439, 34)
        Me.GroupsToolStripMenuItem.Text = "Groups"
        '
        'MI_Setup_Exchange_Rate
        '
        Me.MI_Setup_Exchange_Rate.Name = "MI_Setup_Exchange_Rate"
        Me.MI_Setup_Exchange_Rate.Size = New System.Drawing.Size(439, 34)
        Me.MI_Setup_Exchange_Rate.Text = "Exchange Rates"
        '
        'MI_Setup_Funds
        '
        Me.MI_Setup_Funds.Name = "MI_Setup_Funds"
        Me.MI_Setup_Funds.Size = New System.Drawing.Size(439, 34)
        Me.MI_Setup_Funds.Text = "Funds"
        '
        'MI_Setup_Credit_Cards
        '
        Me.MI_Setup_Credit_Cards.Name = "MI_Setup_Credit_Cards"
        Me.MI_Setup_Credit_Cards.Size = New System.Drawing.Size(439, 34)
        Me.MI_Setup_Credit_Cards.Text = "Credit Cards"
        '
        'BanksToolStripMenuItem
        '
        Me.BanksToolStripMenuItem.Name = "BanksToolStripMenuItem"
        Me.BanksToolStripMenuItem.Size = New System.Drawing.Size(439, 34)
        Me.BanksToolStripMenuItem.Text = "Banks"
        '
        'ExpenseTypesToolStripMenuItem
        '
        Me.ExpenseTypesToolStripMenuItem.Name = "ExpenseTypesToolStripMenuItem"
        Me.ExpenseTypesToolStripMenuItem.Size = New System.Drawing.Size(439, 34)
        Me.ExpenseTypesToolStripMenuItem.Text = "Expense Types"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(436, 6)
        '
        'MI_Stock
        '
        Me.MI_Stock.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CategoryToolStripMenuItem1, Me.MI_Stock_General1, Me.MI_Stock_General2, Me.MI_Stock_General3, Me.MI_Stock_General4, Me.BrandToolStripMenuItem, Me.MI_Stock_Choice1, Me.ToolStripSeparator25, Me.BarcodePrefixToolStripMenuItem})
        Me.MI_Stock.Name = "MI_Stock"
        Me.MI_Stock.Size = New System.Drawing.Size(439, 34)
        Me.MI_Stock.Text = "Stock"
        '
        'CategoryToolStripMenuItem1
        '
        Me.CategoryToolStripMenuItem1.Name = "CategoryToolStripMenuItem1"
        Me.CategoryToolStripMenuItem1.Size = New System.Drawing.Size(280, 34)
        Me.CategoryToolStripMenuItem1.Text = "Category"
        '
        'MI_Stock_General1
        '
        Me.MI_Stock_General1.Name = "MI_Stock_General1"
        Me.MI_Stock_General1.Size = New System.Drawing.Size(280, 34)
        Me.MI_Stock_General1.Text = "General1"
        '
        'MI_Stock_General2
        '
        Me.MI_Stock_General2.Name = "MI_Stock_General2"
        Me.MI_Stock_General2.Size = New System.Drawing.Size(280, 34)
        Me.MI_Stock_General2.Text = "General2"
        '
        'MI_Stock_General3
        '
        Me.MI_Stock_General3.Name = "MI_Stock_General3"
        Me.MI_Stock_General3.Size = New System.Drawing.Size(280, 34)
        Me.MI_Stock_General3.Text = "General3"
        '
        'MI_Stock_General4
        '
        Me.MI_Stock_General4.Name = "MI_Stock_General4"
        Me.MI_Stock_General4.Size = New System.Drawing.Size(280, 34)
        Me.MI_Stock_General4.Text = "General4"
        '
        'BrandToolStripMenuItem
        '
        Me.BrandToolStripMenuItem.Name = "BrandToolStripMenuItem"
        Me.BrandToolStripMenuItem.Size = New System.Drawing.Size(280, 34)
        Me.BrandToolStripMenuItem.Text = "Brand"
        '
        'MI_Stock_Choice1
        '
        Me.MI_Stock_Choice1.Name = "MI_Stock_Choice1"
        Me.MI_Stock_Choice1.Size = New System.Drawing.Size(280, 34)
        Me.MI_Stock_Choice1.Text = "Choice"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(277, 6)
        '
        'BarcodePrefixToolStripMenuItem
        '
        Me.BarcodePrefixToolStripMenuItem.Name = "BarcodePrefixToolStripMenuItem"
        Me.BarcodePrefixToolStripMenuItem.Size = New System.Drawing.Size(280, 34)
        Me.BarcodePrefixToolStripMenuItem.Text = "Barcode Prefix"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(436, 6)
        '
        'SalesSourceToolStripMenuItem
        '
        Me.SalesSourceToolStripMenuItem.Name = "SalesSourceToolStripMenuItem"
        Me.SalesSourceToolStripMenuItem.Size = New System.Drawing.Size(439, 34)
        Me.SalesSourceToolStripMenuItem.Text = "Sales Source"
        '
        'PrintersConfigurationToolStripMenuItem
        '
        Me.PrintersConfigurationToolStripMenuItem.Name = "PrintersConfigurationToolStripMenuItem"
        Me.PrintersConfigurationToolStripMenuItem.Size = New System.Drawing.Size(439, 34)
        Me.PrintersConfigurationToolStripMenuItem.Text = "Printers Configuration"
        '
        'EmailManagementToolStripMenuItem
        '
        Me.EmailManagementToolStripMenuItem.Name = "EmailManagementToolStripMenuItem"
        Me.EmailManagementToolStripMenuItem.Size = New System.Drawing.Size(439, 34)
        Me.EmailManagementToolStripMenuItem.Text = "Email Management"
        '
        'InvoiceDisplayToolStripMenuItem
        '
        Me.InvoiceDisplayToolStripMenuItem.Name = "InvoiceDisplayToolStripMenuItem"
        Me.InvoiceDisplayToolStripMenuItem.Size = New System.Drawing.Size(439, 34)
        Me.InvoiceDisplayToolStripMenuItem.Text = "Invoice Display"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(436, 6)
        '
        'MI_Setup_Services
        '
        Me.MI_Setup_Services.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HeaderOfServicesToolStripMenuItem, Me.ServiceColumnsManagementToolStripMenuItem, Me.NewServiceManagementToolStripMenuItem, Me.ListOfServicesToolStripMenuItem, Me.ToolStripSeparator19, Me.MI_Setup_Services_Dynamic_Pricing, Me.ToolStripSeparator31, Me.MI_Service_Bundling})
        Me.MI_Setup_Services.Name = "MI_Setup_Services"
        Me.MI_Setup_Services.Size = New System.Drawing.Size(439, 34)
        Me.MI_Setup_Services.Text = "Services"
        '
        'HeaderOfServicesToolStripMenuItem
        '
        Me.HeaderOfServicesToolStripMenuItem.Name = "HeaderOfServicesToolStripMenuItem"
        Me.HeaderOfServicesToolStripMenuItem.Size = New System.Drawing.Size(473, 34)
        Me.HeaderOfServicesToolStripMenuItem.Text = "Header Of Services"
        '
        'ServiceColumnsManagementToolStripMenuItem
        '
        Me.ServiceColumnsManagementToolStripMenuItem.Name = "ServiceColumnsManagementToolStripMenuItem"
        Me.ServiceColumnsManagementToolStripMenuItem.Size = New System.Drawing.Size(473, 34)
        Me.ServiceColumnsManagementToolStripMenuItem.Text = "Service Columns Management"
        '
        'NewServiceManagementToolStripMenuItem
        '
        Me.NewServiceManagementToolStripMenuItem.Name = "NewServiceManagementToolStripMenuItem"
        Me.NewServiceManagementToolStripMenuItem.Size = New System.Drawing.Size(473, 34)
        Me.NewServiceManagementToolStripMenuItem.Text = "Service Management"
        '
        'ListOfServicesToolStripMenuItem
        '
        Me.ListOfServicesToolStripMenuItem.Name = "ListOfServicesToolStripMenuItem"
        Me.ListOfServicesToolStripMenuItem.Size = New System.Drawing.Size(473, 34)
        Me.ListOfServicesToolStripMenuItem.Text = "List Of Services"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(470, 6)
        '
        'MI_Setup_Services_Dynamic_Pricing
        '
        Me.MI_Setup_Services_Dynamic_Pricing.Name = "MI_Setup_Services_Dynamic_Pricing"
        Me.MI_Setup_Services_Dynamic_Pricing.Size = New System.Drawing.Size(473, 34)
        Me.MI_Setup_Services_Dynamic_Pricing.Text = "Services With Dynamic Pricing"
        '
        'ToolStripSeparator31
        '
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        Me.ToolStripSeparator31.Size = New System.Drawing.Size(470, 6)
        '
        'MI_Service_Bundling
        '
        Me.MI_Service_Bundling.Name = "MI_Service_Bundling"
        Me.MI_Service_Bundling.Size = New System.Drawing.Size(473, 34)
        Me.MI_Service_Bundling.Text = "Bundle Services Management"
        '
        'MI_Setup_Appointments
        '
        Me.MI_Setup_Appointments.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TherpistsToolStripMenuItem, Me.TherapistsToolStripMenuItem, Me.RoomsToolStripMenuItem1, Me.AppointmentColumnsToolStripMenuItem1})
        Me.MI_Setup_Appointments.Name = "MI_Setup_Appointments"
        Me.MI_Setup_Appointments.Size = New System.Drawing.Size(439, 34)
        Me.MI_Setup_Appointments.Text = "Appointments Management"
        '
        'TherpistsToolStripMenuItem
        '
        Me.TherpistsToolStripMenuItem.Name = "TherpistsToolStripMenuItem"
        Me.TherpistsToolStripMenuItem.Size = New System.Drawing.Size(375, 34)
        Me.TherpistsToolStripMenuItem.Text = "Therapists"
        '
        'TherapistsToolStripMenuItem
        '
        Me.TherapistsToolStripMenuItem.Name = "TherapistsToolStripMenuItem"
        Me.TherapistsToolStripMenuItem.Size = New System.Drawing.Size(375, 34)
        Me.TherapistsToolStripMenuItem.Text = "Therapists Schedule"
        '
        'RoomsToolStripMenuItem1
        '
        Me.RoomsToolStripMenuItem1.Name = "RoomsToolStripMenuItem1"
        Me.RoomsToolStripMenuItem1.Size = New System.Drawing.Size(375, 34)
        Me.RoomsToolStripMenuItem1.Text = "Rooms"
        '
        'AppointmentColumnsToolStripMenuItem1
        '
        Me.AppointmentColumnsToolStripMenuItem1.Name = "AppointmentColumnsToolStripMenuItem1"
        Me.AppointmentColumnsToolStripMenuItem1.Size = New System.Drawing.Size(375, 34)
        Me.AppointmentColumnsToolStripMenuItem1.Text = "Appointment Columns"
        '
        'TM_Setup_Reservations
        '
        Me.TM_Setup_Reservations.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CategoryToolStripMenuItem, Me.ItemsToolStripMenuItem})
        Me.TM_Setup_Reservations.Name = "TM_Setup_Reservations"
        Me.TM_Setup_Reservations.Size = New System.Drawing.Size(439, 34)
        Me.TM_Setup_Reservations.Text = "Reservations Management"
        '
        'CategoryToolStripMenuItem
        '
        Me.CategoryToolStripMenuItem.Name = "CategoryToolStripMenuItem"
        Me.CategoryToolStripMenuItem.Size = New System.Drawing.Size(213, 34)
        Me.CategoryToolStripMenuItem.Text = "Category"
        '
        'ItemsToolStripMenuItem
        '
        Me.ItemsToolStripMenuItem.Name = "ItemsToolStripMenuItem"
        Me.ItemsToolStripMenuItem.Size = New System.Drawing.Size(213, 34)
        Me.ItemsToolStripMenuItem.Text = "Items"
        '
        'MI_Repairs
        '
        Me.MI_Repairs.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProductsToolStripMenuItem, Me.ServicesToolStripMenuItem})
        Me.MI_Repairs.Name = "MI_Repairs"
        Me.MI_Repairs.Size = New System.Drawing.Size(439, 34)
        Me.MI_Repairs.Text = "Repairs"
        '
        'ProductsToolStripMenuItem
        '
        Me.ProductsToolStripMenuItem.Name = "ProductsToolStripMenuItem"
        Me.ProductsToolStripMenuItem.Size = New System.Drawing.Size(209, 34)
        Me.ProductsToolStripMenuItem.Text = "Products"
        '
        'ServicesToolStripMenuItem
        '
        Me.ServicesToolStripMenuItem.Name = "ServicesToolStripMenuItem"
        Me.ServicesToolStripMenuItem.Size = New System.Drawing.Size(209, 34)
        Me.ServicesToolStripMenuItem.Text = "Services"
        '
        'MI_Clients_White_list
        '
        Me.MI_Clients_White_list.Name = "MI_Clients_White_list"
        Me.MI_Clients_White_list.Size = New System.Drawing.Size(439, 34)
        Me.MI_Clients_White_list.Text = "Clients White List"
        '
        'MI_Setup_Helpers
        '
        Me.MI_Setup_Helpers.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SMSRemindersToolStripMenuItem})
        Me.MI_Setup_Helpers.Name = "MI_Setup_Helpers"
        Me.MI_Setup_Helpers.Size = New System.Drawing.Size(439, 34)
        Me.MI_Setup_Helpers.Text = "Helpers"
        '
        'SMSRemindersToolStripMenuItem
        '
        Me.SMSRemindersToolStripMenuItem.Name = "SMSRemindersToolStripMenuItem"
        Me.SMSRemindersToolStripMenuItem.Size = New System.Drawing.Size(288, 34)
        Me.SMSRemindersToolStripMenuItem.Text = "SMS Reminders"
        '
        'MI_Setup_Money_Transfer
        '
        Me.MI_Setup_Money_Transfer.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MI_Setup_Money_Transfer_Type, Me.MoneyTransferConfigurationToolStripMenuItem})
        Me.MI_Setup_Money_Transfer.Name = "MI_Setup_Money_Transfer"
        Me.MI_Setup_Money_Transfer.Size = New System.Drawing.Size(439, 34)
        Me.MI_Setup_Money_Transfer.Text = "Money Transfer"
        '
        'MI_Setup_Money_Transfer_Type
        '
        Me.MI_Setup_Money_Transfer_Type.Name = "MI_Setup_Money_Transfer_Type"
        Me.MI_Setup_Money_Transfer_Type.Size = New System.Drawing.Size(477, 34)
        Me.MI_Setup_Money_Transfer_Type.Text = "Money Transfer - Type"
        '
        'MoneyTransferConfigurationToolStripMenuItem
        '
        Me.MoneyTransferConfigurationToolStripMenuItem.Name = "MoneyTransferConfigurationToolStripMenuItem"
        Me.MoneyTransferConfigurationToolStripMenuItem.Size = New System.Drawing.Size(477, 34)
        Me.MoneyTransferConfigurationToolStripMenuItem.Text = "Money Transfer - Configuration"
        '
        'MI_Daily_Management
        '
        Me.MI_Daily_Management.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MI_Start_Day, Me.ToolStripSeparator6, Me.MI_Daily_Management_Therapist_Schedule, Me.MI_Daily_Management_Report, Me.MI_Sold_Items, Me.MI_Daily_Stock_Sumary_Report, Me.ManagementReportingSMSEmailToolStripMenuItem, Me.ToolStripSeparator21})
        Me.MI_Daily_Management.Image = CType(resources.GetObject("MI_Daily_Management.Image"), System.Drawing.Image)
        Me.MI_Daily_Management.Name = "MI_Daily_Management"
        Me.MI_Daily_Management.Size = New System.Drawing.Size(273, 33)
        Me.MI_Daily_Management.Text = "Daily Management"
        '
        'MI_Start_Day
        '
        Me.MI_Start_Day.Name = "MI_Start_Day"
        Me.MI_Start_Day.Size = New System.Drawing.Size(561, 34)
        Me.MI_Start_Day.Text = "Start Day"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(558, 6)
        '
        'MI_Daily_Management_Therapist_Schedule
        '
        Me.MI_Daily_Management_Therapist_Schedule.Name = "MI_Daily_Management_Therapist_Schedule"
        Me.MI_Daily_Management_Therapist_Schedule.Size = New System.Drawing.Size(561, 34)
        Me.MI_Daily_Management_Therapist_Schedule.Text = "Therapist Schedule"
        '
        'MI_Daily_Management_Report
        '
        Me.MI_Daily_Management_Report.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExpensesReportToolStripMenuItem1, Me.SalesReportToolStripMenuItem1, Me.StatisticsReportToolStripMenuItem1, Me.ClientDetailsToolStripMenuItem2, Me.ReceivablesReportToolStripMenuItem1})
        Me.MI_Daily_Management_Report.Name = "MI_Daily_Management_Report"
        Me.MI_Daily_Management_Report.Size = New System.Drawing.Size(561, 34)
        Me.MI_Daily_Management_Report.Text = "Reports"
        '
        'ExpensesReportToolStripMenuItem1
        '
        Me.ExpensesReportToolStripMenuItem1.Name = "ExpensesReportToolStripMenuItem1"
        Me.ExpensesReportToolStripMenuItem1.Size = New System.Drawing.Size(336, 34)
        Me.ExpensesReportToolStripMenuItem1.Text = "Expenses Report"
        '
        'SalesReportToolStripMenuItem1
        '
        Me.SalesReportToolStripMenuItem1.Name = "SalesReportToolStripMenuItem1"
        Me.SalesReportToolStripMenuItem1.Size = New System.Drawing.Size(336, 34)
        Me.SalesReportToolStripMenuItem1.Text = "Sales Report"
        '
        'StatisticsReportToolStripMenuItem1
        '
        Me.StatisticsReportToolStripMenuItem1.Name = "StatisticsReportToolStripMenuItem1"
        Me.StatisticsReportToolStripMenuItem1.Size = New System.Drawing.Size(336, 34)
        Me.StatisticsReportToolStripMenuItem1.Text = "Statistics Report"
        '
        'ClientDetailsToolStripMenuItem2
        '
        Me.ClientDetailsToolStripMenuItem2.Name = "ClientDetailsToolStripMenuItem2"
        Me.ClientDetailsToolStripMenuItem2.Size = New System.Drawing.Size(336, 34)
        Me.ClientDetailsToolStripMenuItem2.Text = "Client Details"
        '
        'ReceivablesReportToolStripMenuItem1
        '
        Me.ReceivablesReportToolStripMenuItem1.Name = "ReceivablesReportToolStripMenuItem1"
        Me.ReceivablesReportToolStripMenuItem1.Size = New System.Drawing.Size(336, 34)
        Me.ReceivablesReportToolStripMenuItem1.Text = "Receivables Report"
        '
        'MI_Sold_Items
        '
        Me.MI_Sold_Items.Name = "MI_Sold_Items"
        Me.MI_Sold_Items.Size = New System.Drawing.Size(561, 34)
        Me.MI_Sold_Items.Text = "Sold Items"
        '
        'MI_Daily_Stock_Sumary_Report
        '
        Me.MI_Daily_Stock_Sumary_Report.Name = "MI_Daily_Stock_Sumary_Report"
        Me.MI_Daily_Stock_Sumary_Report.Size = New System.Drawing.Size(561, 34)
        Me.MI_Daily_Stock_Sumary_Report.Text = "Stock Summary"
        '
        'ManagementReportingSMSEmailToolStripMenuItem
        '
        Me.ManagementReportingSMSEmailToolStripMenuItem.Name = "ManagementReportingSMSEmailToolStripMenuItem"
        Me.ManagementReportingSMSEmailToolStripMenuItem.Size = New System.Drawing.Size(561, 34)
        Me.ManagementReportingSMSEmailToolStripMenuItem.Text = "Management Reporting (SMS / Email)"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(558, 6)
        '
        'AccountsToolStripMenuItem
        '
        Me.AccountsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClientsToolStripMenuItem, Me.MI_SuppliersToolStripMenuItem, Me.MI_Accounts_Other_Accounts, Me.MI_Services_Accounts, Me.MI_Accounts_Bank_Accounts, Me.WarehousesToolStripMenuItem})
        Me.AccountsToolStripMenuItem.Image = CType(resources.GetObject("AccountsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AccountsToolStripMenuItem.Name = "AccountsToolStripMenuItem"
        Me.AccountsToolStripMenuItem.Size = New System.Drawing.Size(161, 33)
        Me.AccountsToolStripMenuItem.Text = "Accounts"
        '
        'ClientsToolStripMenuItem
        '
        Me.ClientsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewClientToolStripMenuItem, Me.UpdateClientToolStripMenuItem, Me.ToolStripSeparator22, Me.ClientDetailsToolStripMenuItem1, Me.ClientStatementToolStripMenuItem, Me.ClientsConsumptionStatsToolStripMenuItem1})
        Me.ClientsToolStripMenuItem.Name = "ClientsToolStripMenuItem"
        Me.ClientsToolStripMenuItem.Size = New System.Drawing.Size(323, 34)
        Me.ClientsToolStripMenuItem.Text = "Clients"
        '
        'NewClientToolStripMenuItem
        '
        Me.NewClientToolStripMenuItem.Name = "NewClientToolStripMenuItem"
        Me.NewClientToolStripMenuItem.Size = New System.Drawing.Size(422, 34)
        Me.NewClientToolStripMenuItem.Text = "New Client"
        '
        'UpdateClientToolStripMenuItem
        '
        Me.UpdateClientToolStripMenuItem.Name = "UpdateClientToolStripMenuItem"
        Me.UpdateClientToolStripMenuItem.Size = New System.Drawing.Size(422, 34)
        Me.UpdateClientToolStripMenuItem.Text = "Update Client Profile"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(419, 6)
        '
        'ClientDetailsToolStripMenuItem1
        '
        Me.ClientDetailsToolStripMenuItem1.Name = "ClientDetailsToolStripMenuItem1"
        Me.ClientDetailsToolStripMenuItem1.Size = New System.Drawing.Size(422, 34)
        Me.ClientDetailsToolStripMenuItem1.Text = "Client Details"
        '
        'ClientStatementToolStripMenuItem
        '
        Me.ClientStatementToolStripMenuItem.Name = "ClientStatementToolStripMenuItem"
        Me.ClientStatementToolStripMenuItem.Size = New System.Drawing.Size(422, 34)
        Me.ClientStatementToolStripMenuItem.Text = "Client Statement"
        '
        'ClientsConsumptionStatsToolStripMenuItem1
        '
        Me.ClientsConsumptionStatsToolStripMenuItem1.Name = "ClientsConsumptionStatsToolStripMenuItem1"
        Me.ClientsConsumptionStatsToolStripMenuItem1.Size = New System.Drawing.Size(422, 34)
        Me.ClientsConsumptionStatsToolStripMenuItem1.Text = "Clients Consumption Stats"
        '
        'MI_SuppliersToolStripMenuItem
        '
        Me.MI_SuppliersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewSupplierToolStripMenuItem, Me.UpdateAccountInformationToolStripMenuItem})
        Me.MI_SuppliersToolStripMenuItem.Name = "MI_SuppliersToolStripMenuItem"
        Me.MI_SuppliersToolStripMenuItem.Size = New System.Drawing.Size(323, 34)
        Me.MI_SuppliersToolStripMenuItem.Text = "Accounts"
        '
        'NewSupplierToolStripMenuItem
        '
        Me.NewSupplierToolStripMenuItem.Name = "NewSupplierToolStripMenuItem"
        Me.NewSupplierToolStripMenuItem.Size = New System.Drawing.Size(448, 34)
        Me.NewSupplierToolStripMenuItem.Text = "New Account"
        '
        'UpdateAccountInformationToolStripMenuItem
        '
        Me.UpdateAccountInformationToolStripMenuItem.Name = "UpdateAccountInformationToolStripMenuItem"
        Me.UpdateAccountInformationToolStripMenuItem.Size = New System.Drawing.Size(448, 34)
        Me.UpdateAccountInformationToolStripMenuItem.Text = "Update Account Information"
        '
        'MI_Accounts_Other_Accounts
        '
        Me.MI_Accounts_Other_Accounts.Name = "MI_Accounts_Other_Accounts"
        Me.MI_Accounts_Other_Accounts.Size = New System.Drawing.Size(323, 34)
        Me.MI_Accounts_Other_Accounts.Text = "Other Contacts"
        '
        'MI_Services_Accounts
        '
        Me.MI_Services_Accounts.Name = "MI_Services_Accounts"
        Me.MI_Services_Accounts.Size = New System.Drawing.Size(323, 34)
        Me.MI_Services_Accounts.Text = "Services Accounts"
        '
        'MI_Accounts_Bank_Accounts
        '
        Me.MI_Accounts_Bank_Accounts.Name = "MI_Accounts_Bank_Accounts"
        Me.MI_Accounts_Bank_Accounts.Size = New System.Drawing.Size(323, 34)
        Me.MI_Accounts_Bank_Accounts.Text = "Bank Accounts"
        '
        'WarehousesToolStripMenuItem
        '
        Me.WarehousesToolStripMenuItem.Name = "WarehousesToolStripMenuItem"
        Me.WarehousesToolStripMenuItem.Size = New System.Drawing.Size(323, 34)
        Me.WarehousesToolStripMenuItem.Text = "Warehouses"
        '
        'MI_Operations
        '
        Me.MI_Operations.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StockToolStripMenuItem, Me.SalesOrderToolStripMenuItem, Me.TB_Consignment, Me.MI_Quotation, Me.MI_Expenses, Me.ToolStripSeparator2, Me.ClientsToolStripMenuItem1, Me.AccountToolStripMenuItem, Me.MI_Adjustment, Me.ToolStripSeparator4, Me.ReProcessPendingSMSToolStripMenuItem, Me.ToolStripSeparator24, Me.MI_Operations_Gift_Vouchers, Me.MI_Packages, Me.MI_Operations_Helpers_Services, Me.MI_Scheduled_Tasks, Me.LicenseRenewalsToolStripMenuItem, Me.InventoryValidationToolStripMenuItem})
        Me.MI_Operations.Image = CType(resources.GetObject("MI_Operations.Image"), System.Drawing.Image)
        Me.MI_Operations.Name = "MI_Operations"
        Me.MI_Operations.Size = New System.Drawing.Size(181, 33)
        Me.MI_Operations.Text = "Operations"
        '
        'StockToolStripMenuItem
        '
        Me.StockToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator27, Me.MI_Purchase_Order, Me.NewPurchaseOrderToolStripMenuItem, Me.StockUpdateToolStripMenuItem, Me.WarehouseTransferToolStripMenuItem, Me.StockTransferToolStripMenuItem1})
        Me.StockToolStripMenuItem.Name = "StockToolStripMenuItem"
        Me.StockToolStripMenuItem.Size = New System.Drawing.Size(402, 34)
        Me.StockToolStripMenuItem.Text = "Stock"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(340, 6)
        '
        'MI_Purchase_Order
        '
        Me.MI_Purchase_Order.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewPurchaseOrderToolStripMenuItem1, Me.UpdatePurchaseOrderToolStripMenuItem, Me.MovePOToStockToolStripMenuItem})
        Me.MI_Purchase_Order.Name = "MI_Purchase_Order"
        Me.MI_Purchase_Order.Size = New System.Drawing.Size(343, 34)
        Me.MI_Purchase_Order.Text = "Purchase Order"
        '
        'NewPurchaseOrderToolStripMenuItem1
        '
        Me.NewPurchaseOrderToolStripMenuItem1.Name = "NewPurchaseOrderToolStripMenuItem1"
        Me.NewPurchaseOrderToolStripMenuItem1.Size = New System.Drawing.Size(385, 34)
        Me.NewPurchaseOrderToolStripMenuItem1.Text = "New Purchase Order"
        '
        'UpdatePurchaseOrderToolStripMenuItem
        '
        Me.UpdatePurchaseOrderToolStripMenuItem.Name = "UpdatePurchaseOrderToolStripMenuItem"
        Me.UpdatePurchaseOrderToolStripMenuItem.Size = New System.Drawing.Size(385, 34)
        Me.UpdatePurchaseOrderToolStripMenuItem.Text = "Update Purchase Order"
        '
        'MovePOToStockToolStripMenuItem
        '
        Me.MovePOToStockToolStripMenuItem.Name = "MovePOToStockToolStripMenuItem"
        Me.MovePOToStockToolStripMenuItem.Size = New System.Drawing.Size(385, 34)
        Me.MovePOToStockToolStripMenuItem.Text = "Move PO to Stock"
        '
        'NewPurchaseOrderToolStripMenuItem
        '
        Me.NewPurchaseOrderToolStripMenuItem.Name = "NewPurchaseOrderToolStripMenuItem"
        Me.NewPurchaseOrderToolStripMenuItem.Size = New System.Drawing.Size(343, 34)
        Me.NewPurchaseOrderToolStripMenuItem.Text = "New Stock Order"
        '
        'StockUpdateToolStripMenuItem
        '
        Me.StockUpdateToolStripMenuItem.Name = "StockUpdateToolStripMenuItem"
        Me.StockUpdateToolStripMenuItem.Size = New System.Drawing.Size(343, 34)
        Me.StockUpdateToolStripMenuItem.Text = "Stock Update"
        '
        'WarehouseTransferToolStripMenuItem
        '
        Me.WarehouseTransferToolStripMenuItem.Name = "WarehouseTransferToolStripMenuItem"
        Me.WarehouseTransferToolStripMenuItem.Size = New System.Drawing.Size(343, 34)
        Me.WarehouseTransferToolStripMenuItem.Text = "Warehouse Transfer"
        '
        'StockTransferToolStripMenuItem1
        '
        Me.StockTransferToolStripMenuItem1.Name = "StockTransferToolStripMenuItem1"
        Me.StockTransferToolStripMenuItem1.Size = New System.Drawing.Size(343, 34)
        Me.StockTransferToolStripMenuItem1.Text = "Stock Transfer"
        '
        'SalesOrderToolStripMenuItem
        '
        Me.SalesOrderToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MI_Order_Management, Me.RePrintInvoiceToolStripMenuItem, Me.ToolStripSeparator14, Me.MI_Order_Return, Me.RePrintOrderReturnToolStripMenuItem, Me.ToolStripSeparator16, Me.OrderPaymentToolStripMenuItem})
        Me.SalesOrderToolStripMenuItem.Name = "SalesOrderToolStripMenuItem"
        Me.SalesOrderToolStripMenuItem.Size = New System.Drawing.Size(402, 34)
        Me.SalesOrderToolStripMenuItem.Text = "Orders"
        '
        'MI_Order_Management
        '
        Me.MI_Order_Management.Name = "MI_Order_Management"
        Me.MI_Order_Management.Size = New System.Drawing.Size(367, 34)
        Me.MI_Order_Management.Text = "Orders Management"
        '
        'RePrintInvoiceToolStripMenuItem
        '
        Me.RePrintInvoiceToolStripMenuItem.Name = "RePrintInvoiceToolStripMenuItem"
        Me.RePrintInvoiceToolStripMenuItem.Size = New System.Drawing.Size(367, 34)
        Me.RePrintInvoiceToolStripMenuItem.Text = "Re-Print Order"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(364, 6)
        '
        'MI_Order_Return
        '
        Me.MI_Order_Return.Name = "MI_Order_Return"
        Me.MI_Order_Return.Size = New System.Drawing.Size(367, 34)
        Me.MI_Order_Return.Text = "Order Return"
        '
        'RePrintOrderReturnToolStripMenuItem
        '
        Me.RePrintOrderReturnToolStripMenuItem.Name = "RePrintOrderReturnToolStripMenuItem"
        Me.RePrintOrderReturnToolStripMenuItem.Size = New System.Drawing.Size(367, 34)
        Me.RePrintOrderReturnToolStripMenuItem.Text = "Re-Print Order Return"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(364, 6)
        '
        'OrderPaymentToolStripMenuItem
        '
        Me.OrderPaymentToolStripMenuItem.Name = "OrderPaymentToolStripMenuItem"
        Me.OrderPaymentToolStripMenuItem.Size = New System.Drawing.Size(367, 34)
        Me.OrderPaymentToolStripMenuItem.Text = "Order Payment"
        '
        'TB_Consignment
        '
        Me.TB_Consignment.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewOrderToolStripMenuItem1, Me.RePrintOrderToolStripMenuItem1, Me.ToolStripSeparator29, Me.OrderManagementToolStripMenuItem, Me.ToolStripSeparator30, Me.ConsignmentActionsToolStripMenuItem1})
        Me.TB_Consignment.Name = "TB_Consignment"
        Me.TB_Consignment.Size = New System.Drawing.Size(402, 34)
        Me.TB_Consignment.Text = "Consignment"
        '
        'NewOrderToolStripMenuItem1
        '
        Me.NewOrderToolStripMenuItem1.Name = "NewOrderToolStripMenuItem1"
        Me.NewOrderToolStripMenuItem1.Size = New System.Drawing.Size(361, 34)
        Me.NewOrderToolStripMenuItem1.Text = "New Order"
        '
        'RePrintOrderToolStripMenuItem1
        '
        Me.RePrintOrderToolStripMenuItem1.Name = "RePrintOrderToolStripMenuItem1"
        Me.RePrintOrderToolStripMenuItem1.Size = New System.Drawing.Size(361, 34)
        Me.RePrintOrderToolStripMenuItem1.Text = "Re-Print Order"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(358, 6)
        '
        'OrderManagementToolStripMenuItem
        '
        Me.OrderManagementToolStripMenuItem.Name = "OrderManagementToolStripMenuItem"
        Me.OrderManagementToolStripMenuItem.Size = New System.Drawing.Size(361, 34)
        Me.OrderManagementToolStripMenuItem.Text = "Order Management"
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.ToolStripSeparator30.Size = New System.Drawing.Size(358, 6)
        '
        'ConsignmentActionsToolStripMenuItem1
        '
        Me.ConsignmentActionsToolStripMenuItem1.Name = "ConsignmentActionsToolStripMenuItem1"
        Me.ConsignmentActionsToolStripMenuItem1.Size = New System.Drawing.Size(361, 34)
        Me.ConsignmentActionsToolStripMenuItem1.Text = "Consignment Actions"
        '
        'MI_Quotation
        '
        Me.MI_Quotation.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MI_Quotation_New, Me.MI_Quotation_Management, Me.MI_Quotation_Reprint, Me.MI_Quotation_Move_To_Order})
        Me.MI_Quotation.Name = "MI_Quotation"
        Me.MI_Quotation.Size = New System.Drawing.Size(402, 34)
        Me.MI_Quotation.Text = "Quotation"
        '
        'MI_Quotation_New
        '
        Me.MI_Quotation_New.Name = "MI_Quotation_New"
        Me.MI_Quotation_New.Size = New System.Drawing.Size(388, 34)
        Me.MI_Quotation_New.Text = "New Quotation"
        '
        'MI_Quotation_Management
        '
        Me.MI_Quotation_Management.Name = "MI_Quotation_Management"
        Me.MI_Quotation_Management.Size = New System.Drawing.Size(388, 34)
        Me.MI_Quotation_Management.Text = "Quotation Management"
        '
        'MI_Quotation_Reprint
        '
        Me.MI_Quotation_Reprint.Name = "MI_Quotation_Reprint"
        Me.MI_Quotation_Reprint.Size = New System.Drawing.Size(388, 34)
        Me.MI_Quotation_Reprint.Text = "Re-Print Quotation"
        '
        'MI_Quotation_Move_To_Order
        '
        Me.MI_Quotation_Move_To_Order.Name = "MI_Quotation_Move_To_Order"
        Me.MI_Quotation_Move_To_Order.Size = New System.Drawing.Size(388, 34)
        Me.MI_Quotation_Move_To_Order.Text = "Move Quote to Order"
        '
        'MI_Expenses
        '
        Me.MI_Expenses.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MI_NewExpenseEntryToolStripMenuItem, Me.MI_Delete_Expense, Me.ToolStripSeparator13})
        Me.MI_Expenses.Name = "MI_Expenses"
        Me.MI_Expenses.Size = New System.Drawing.Size(402, 34)
        Me.MI_Expenses.Text = "Expenses"
        '
        'MI_NewExpenseEntryToolStripMenuItem
        '
        Me.MI_NewExpenseEntryToolStripMenuItem.Name = "MI_NewExpenseEntryToolStripMenuItem"
        Me.MI_NewExpenseEntryToolStripMenuItem.Size = New System.Drawing.Size(336, 34)
        Me.MI_NewExpenseEntryToolStripMenuItem.Text = "New Expense Entry"
        '
        'MI_Delete_Expense
        '
        Me.MI_Delete_Expense.Name = "MI_Delete_Expense"
        Me.MI_Delete_Expense.Size = New System.Drawing.Size(336, 34)
        Me.MI_Delete_Expense.Text = "Delete Expense"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(333, 6)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(399, 6)
        '
        'ClientsToolStripMenuItem1
        '
        Me.ClientsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewReceiptVoucherToolStripMenuItem, Me.RePrintReceiptVoucherToolStripMenuItem, Me.ToolStripSeparator33, Me.ClientPVToolStripMenuItem})
        Me.ClientsToolStripMenuItem1.Name = "ClientsToolStripMenuItem1"
        Me.ClientsToolStripMenuItem1.Size = New System.Drawing.Size(402, 34)
        Me.ClientsToolStripMenuItem1.Text = "Clients"
        '
        'NewReceiptVoucherToolStripMenuItem
        '
        Me.NewReceiptVoucherToolStripMenuItem.Name = "NewReceiptVoucherToolStripMenuItem"
        Me.NewReceiptVoucherToolStripMenuItem.Size = New System.Drawing.Size(409, 34)
        Me.NewReceiptVoucherToolStripMenuItem.Text = "New Receipt Voucher"
        '
        'RePrintReceiptVoucherToolStripMenuItem
        '
        Me.RePrintReceiptVoucherToolStripMenuItem.Name = "RePrintReceiptVoucherToolStripMenuItem"
        Me.RePrintReceiptVoucherToolStripMenuItem.Size = New System.Drawing.Size(409, 34)
        Me.RePrintReceiptVoucherToolStripMenuItem.Text = "Re-Print Receipt Voucher"
        '
        'ToolStripSeparator33
        '
        Me.ToolStripSeparator33.Name = "ToolStripSeparator33"
        Me.ToolStripSeparator33.Size = New System.Drawing.Size(406, 6)
        '
        'ClientPVToolStripMenuItem
        '
        Me.ClientPVToolStripMenuItem.Name = "ClientPVToolStripMenuItem"
        Me.ClientPVToolStripMenuItem.Size = New System.Drawing.Size(409, 34)
        Me.ClientPVToolStripMenuItem.Text = "Client PV"
        '
        'AccountToolStripMenuItem
        '
        Me.AccountToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewPaymentVoucherToolStripMenuItem, Me.ReprintPaymentVoucherToolStripMenuItem, Me.MI_Account_Credit_Note})
        Me.AccountToolStripMenuItem.Name = "AccountToolStripMenuItem"
        Me.AccountToolStripMenuItem.Size = New System.Drawing.Size(402, 34)
        Me.AccountToolStripMenuItem.Text = "Account"
        '
        'NewPaymentVoucherToolStripMenuItem
        '
        Me.NewPaymentVoucherToolStripMenuItem.Name = "NewPaymentVoucherToolStripMenuItem"
        Me.NewPaymentVoucherToolStripMenuItem.Size = New System.Drawing.Size(412, 34)
        Me.NewPaymentVoucherToolStripMenuItem.Text = "New Payment Voucher"
        '
        'ReprintPaymentVoucherToolStripMenuItem
        '
        Me.ReprintPaymentVoucherToolStripMenuItem.Name = "ReprintPaymentVoucherToolStripMenuItem"
        Me.ReprintPaymentVoucherToolStripMenuItem.Size = New System.Drawing.Size(412, 34)
        Me.ReprintPaymentVoucherToolStripMenuItem.Text = "Reprint Payment Voucher"
        '
        'MI_Account_Credit_Note
        '
        Me.MI_Account_Credit_Note.Name = "MI_Account_Credit_Note"
        Me.MI_Account_Credit_Note.Size = New System.Drawing.Size(412, 34)
        Me.MI_Account_Credit_Note.Text = "Credit Note"
        '
        'MI_Adjustment
        '
        Me.MI_Adjustment.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdjustmentNewToolStripMenuItem, Me.ToolStripSeparator12, Me.MI_Operations_Adjustment_CancelRVPV, Me.OverrideLoyaltyProgramSessionForClientToolStripMenuItem, Me.ApplySaleDiscountByBulkToolStripMenuItem})
        Me.MI_Adjustment.Name = "MI_Adjustment"
        Me.MI_Adjustment.Size = New System.Drawing.Size(402, 34)
        Me.MI_Adjustment.Text = "Adjustments"
        '
        'AdjustmentNewToolStripMenuItem
        '
        Me.AdjustmentNewToolStripMenuItem.Name = "AdjustmentNewToolStripMenuItem"
        Me.AdjustmentNewToolStripMenuItem.Size = New System.Drawing.Size(639, 34)
        Me.AdjustmentNewToolStripMenuItem.Text = "Adjustment New"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(636, 6)
        '
        'MI_Operations_Adjustment_CancelRVPV
        '
        Me.MI_Operations_Adjustment_CancelRVPV.Name = "MI_Operations_Adjustment_CancelRVPV"
        Me.MI_Operations_Adjustment_CancelRVPV.Size = New System.Drawing.Size(639, 34)
        Me.MI_Operations_Adjustment_CancelRVPV.Text = "Cancel RV / PV"
        '
        'OverrideLoyaltyProgramSessionForClientToolStripMenuItem
        '
        Me.OverrideLoyaltyProgramSessionForClientToolStripMenuItem.Name = "OverrideLoyaltyProgramSessionForClientToolStripMenuItem"
        Me.OverrideLoyaltyProgramSessionForClientToolStripMenuItem.Size = New System.Drawing.Size(639, 34)
        Me.OverrideLoyaltyProgramSessionForClientToolStripMenuItem.Text = "Override Loyalty Program Session For Client"
        Me.OverrideLoyaltyProgramSessionForClientToolStripMenuItem.Visible = False
        '
        'ApplySaleDiscountByBulkToolStripMenuItem
        '
        Me.ApplySaleDiscountByBulkToolStripMenuItem.Name = "ApplySaleDiscountByBulkToolStripMenuItem"
        Me.ApplySaleDiscountByBulkToolStripMenuItem.Size = New System.Drawing.Size(639, 34)
        Me.ApplySaleDiscountByBulkToolStripMenuItem.Text = "Apply Sale Discount by Bulk"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(399, 6)
        '
        'ReProcessPendingSMSToolStripMenuItem
        '
        Me.ReProcessPendingSMSToolStripMenuItem.Name = "ReProcessPendingSMSToolStripMenuItem"
        Me.ReProcessPendingSMSToolStripMenuItem.Size = New System.Drawing.Size(402, 34)
        Me.ReProcessPendingSMSToolStripMenuItem.Text = "Re-Process Pending SMS"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(399, 6)
        '
        'MI_Operations_Gift_Vouchers
        '
        Me.MI_Operations_Gift_Vouchers.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ManageVouchersToolStripMenuItem})
        Me.MI_Operations_Gift_Vouchers.Name = "MI_Operations_Gift_Vouchers"
        Me.MI_Operations_Gift_Vouchers.Size = New System.Drawing.Size(402, 34)
        Me.MI_Operations_Gift_Vouchers.Text = "Gift Vouchers"
        '
        'ManageVouchersToolStripMenuItem
        '
        Me.ManageVouchersToolStripMenuItem.Name = "ManageVouchersToolStripMenuItem"
        Me.ManageVouchersToolStripMenuItem.Size = New System.Drawing.Size(315, 34)
        Me.ManageVouchersToolStripMenuItem.Text = "Manage Vouchers"
        '
        'MI_Packages
        '
        Me.MI_Packages.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PackageManagementToolStripMenuItem, Me.ToolStripSeparator28, Me.MI_Packages_Client_Sessions})
        Me.MI_Packages.Name = "MI_Packages"
        Me.MI_Packages.Size = New System.Drawing.Size(402, 34)
        Me.MI_Packages.Text = "Packages"
        '
        'PackageManagementToolStripMenuItem
        '
        Me.PackageManagementToolStripMenuItem.Name = "PackageManagementToolStripMenuItem"
        Me.PackageManagementToolStripMenuItem.Size = New System.Drawing.Size(448, 34)
        Me.PackageManagementToolStripMenuItem.Text = "Package Management"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(445, 6)
        '
        'MI_Packages_Client_Sessions
        '
        Me.MI_Packages_Client_Sessions.Name = "MI_Packages_Client_Sessions"
        Me.MI_Packages_Client_Sessions.Size = New System.Drawing.Size(448, 34)
        Me.MI_Packages_Client_Sessions.Text = "Client Sessions Management"
        '
        'MI_Operations_Helpers_Services
        '
        Me.MI_Operations_Helpers_Services.Name = "MI_Operations_Helpers_Services"
        Me.MI_Operations_Helpers_Services.Size = New System.Drawing.Size(402, 34)
        Me.MI_Operations_Helpers_Services.Text = "Helpers Operations"
        '
        'MI_Scheduled_Tasks
        '
        Me.MI_Scheduled_Tasks.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewTaskToolStripMenuItem, Me.ManageTasksToolStripMenuItem})
        Me.MI_Scheduled_Tasks.Name = "MI_Scheduled_Tasks"
        Me.MI_Scheduled_Tasks.Size = New System.Drawing.Size(402, 34)
        Me.MI_Scheduled_Tasks.Text = "Scheduled Tasks"
        '
        'NewTaskToolStripMenuItem
        '
        Me.NewTaskToolStripMenuItem.Name = "NewTaskToolStripMenuItem"
        Me.NewTaskToolStripMenuItem.Size = New System.Drawing.Size(267, 34)
        Me.NewTaskToolStripMenuItem.Text = "New Task"
        '
        'ManageTasksToolStripMenuItem
        '
        Me.ManageTasksToolStripMenuItem.Name = "ManageTasksToolStripMenuItem"
        Me.ManageTasksToolStripMenuItem.Size = New System.Drawing.Size(267, 34)
        Me.ManageTasksToolStripMenuItem.Text = "Manage Tasks"
        '
        'LicenseRenewalsToolStripMenuItem
        '
        Me.LicenseRenewalsToolStripMenuItem.Name = "LicenseRenewalsToolStripMenuItem"
        Me.LicenseRenewalsToolStripMenuItem.Size = New System.Drawing.Size(402, 34)
        Me.LicenseRenewalsToolStripMenuItem.Text = "License Renewals"
        '
        'InventoryValidationToolStripMenuItem
        '
        Me.InventoryValidationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartNewValidationToolStripMenuItem, Me.InventoryValidationToolStripMenuItem1, Me.CheckRemainingItemsReportToolStripMenuItem})
        Me.InventoryValidationToolStripMenuItem.Name = "InventoryValidationToolStripMenuItem"
        Me.InventoryValidationToolStripMenuItem.Size = New System.Drawing.Size(402, 34)
        Me.InventoryValidationToolStripMenuItem.Text = "Inventory Validation"
        '
        'StartNewValidationToolStripMenuItem
        '
        Me.StartNewValidationToolStripMenuItem.Name = "StartNewValidationToolStripMenuItem"
        Me.StartNewValidationToolStripMenuItem.Size = New System.Drawing.Size(478, 34)
        Me.StartNewValidationToolStripMenuItem.Text = "Reset && Start New Validation"
        '
        'InventoryValidationToolStripMenuItem1
        '
        Me.InventoryValidationToolStripMenuItem1.Name = "InventoryValidationToolStripMenuItem1"
        Me.InventoryValidationToolStripMenuItem1.Size = New System.Drawing.Size(478, 34)
        Me.InventoryValidationToolStripMenuItem1.Text = "Inventory Validation"
        '
        'CheckRemainingItemsReportToolStripMenuItem
        '
        Me.CheckRemainingItemsReportToolStripMenuItem.Name = "CheckRemainingItemsReportToolStripMenuItem"
        Me.CheckRemainingItemsReportToolStripMenuItem.Size = New System.Drawing.Size(478, 34)
        Me.CheckRemainingItemsReportToolStripMenuItem.Text = "Check Remaining Items Report"
        '
        'MI_Reports
        '
        Me.MI_Reports.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MI_Manager_Report, Me.ToolStripSeparator1, Me.CliensToolStripMenuItem, Me.ToolStripSeparator8, Me.MI_AccountsToolStripMenuItem1, Me.MI_Reports_Helpers_Report})
        Me.MI_Reports.Image = CType(resources.GetObject("MI_Reports.Image"), System.Drawing.Image)
        Me.MI_Reports.Name = "MI_Reports"
        Me.MI_Reports.Size = New System.Drawing.Size(143, 33)
        Me.MI_Reports.Text = "Reports"
        '
        'MI_Manager_Report
        '
        Me.MI_Manager_Report.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SalesReportToolStripMenuItem, Me.SalesArchiveToolStripMenuItem, Me.SalesSummaryToolStripMenuItem, Me.MI_Reports_Accounting_Sales_Report, Me.ReceivablesReportToolStripMenuItem, Me.MI_Reports_MR_Funds, Me.WarehouseFundsStatementToolStripMenuItem, Me.MI_Reports_MR_BankStatement, Me.MI_Reports_Repair_Orders, Me.MI_Reports_OMT, Me.ToolStripSeparator3, Me.ExpensesReportToolStripMenuItem, Me.ToolStripSeparator5, Me.PurchaseOrderToolStripMenuItem, Me.MI_Reports_Stock_Report, Me.ToolStripSeparator15, Me.InvoiceReturnsReportToolStripMenuItem, Me.ToolStripSeparator17, Me.AdjustmentToolStripMenuItem, Me.ToolStripSeparator18, Me.MI_Stats_Report_Half, Me.StatisticsReportFullToolStripMenuItem, Me.MI_Charts, Me.ToolStripSeparator20, Me.MI_Reports_Cancelled_Appointments, Me.TM_Reports_Reservations_Log, Me.ToolStripSeparator23, Me.MI_Reports_Transfered_Items_Branch, Me.MI_Attendance})
        Me.MI_Manager_Report.Name = "MI_Manager_Report"
        Me.MI_Manager_Report.Size = New System.Drawing.Size(308, 34)
        Me.MI_Manager_Report.Text = "Manager Reports"
        '
        'SalesReportToolStripMenuItem
        '
        Me.SalesReportToolStripMenuItem.Name = "SalesReportToolStripMenuItem"
        Me.SalesReportToolStripMenuItem.Size = New System.Drawing.Size(452, 34)
        Me.SalesReportToolStripMenuItem.Text = "Sales Report"
        '
        'SalesArchiveToolStripMenuItem
        '
        Me.SalesArchiveToolStripMenuItem.Name = "SalesArchiveToolStripMenuItem"
        Me.SalesArchiveToolStripMenuItem.Size = New System.Drawing.Size(452, 34)
        Me.SalesArchiveToolStripMenuItem.Text = "Sales Archive"
        '
        'SalesSummaryToolStripMenuItem
        '
        Me.SalesSummaryToolStripMenuItem.Name = "SalesSummaryToolStripMenuItem"
        Me.SalesSummaryToolStripMenuItem.Size = New System.Drawing.Size(452, 34)
        Me.SalesSummaryToolStripMenuItem.Text = "Sales Summary"
        '
        'MI_Reports_Accounting_Sales_Report
        '
        Me.MI_Reports_Accounting_Sales_Report.Name = "MI_Reports_Accounting_Sales_Report"
        Me.MI_Reports_Accounting_Sales_Report.Size = New System.Drawing.Size(452, 34)
        Me.MI_Reports_Accounting_Sales_Report.Text = "Accounting Sales Report"
        '
        'ReceivablesReportToolStripMenuItem
        '
        Me.ReceivablesReportToolStripMenuItem.Name = "ReceivablesReportToolStripMenuItem"
        Me.ReceivablesReportToolStripMenuItem.Size = New System.Drawing.Size(452, 34)
        Me.ReceivablesReportToolStripMenuItem.Text = "Cash Report"
        '
        'MI_Reports_MR_Funds
        '
        Me.MI_Reports_MR_Funds.Name = "MI_Reports_MR_Funds"
        Me.MI_Reports_MR_Funds.Size = New System.Drawing.Size(452, 34)
        Me.MI_Reports_MR_Funds.Text = "Funds Statement"
        '
        'WarehouseFundsStatementToolStripMenuItem
        '
        Me.WarehouseFundsStatementToolStripMenuItem.Name = "WarehouseFundsStatementToolStripMenuItem"
        Me.WarehouseFundsStatementToolStripMenuItem.Size = New System.Drawing.Size(452, 34)
        Me.WarehouseFundsStatementToolStripMenuItem.Text = "Warehouse Funds Statement"
        '
        'MI_Reports_MR_BankStatement
        '
        Me.MI_Reports_MR_BankStatement.Name = "MI_Reports_MR_BankStatement"
        Me.MI_Reports_MR_BankStatement.Size = New System.Drawing.Size(452, 34)
        Me.MI_Reports_MR_BankStatement.Text = "Bank Statement"
        '
        'MI_Reports_Repair_Orders
        '
        Me.MI_Reports_Repair_Orders.Name = "MI_Reports_Repair_Orders"
        Me.MI_Reports_Repair_Orders.Size = New System.Drawing.Size(452, 34)
        Me.MI_Reports_Repair_Orders.Text = "Repair Orders"
        '
        'MI_Reports_OMT
        '
        Me.MI_Reports_OMT.Name = "MI_Reports_OMT"
        Me.MI_Reports_OMT.Size = New System.Drawing.Size(452, 34)
        Me.MI_Reports_OMT.Text = "Money Transfer"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(449, 6)
        '
        'ExpensesReportToolStripMenuItem
        '
        Me.ExpensesReportToolStripMenuItem.Name = "ExpensesReportToolStripMenuItem"
        Me.ExpensesReportToolStripMenuItem.Size = New System.Drawing.Size(452, 34)
        Me.ExpensesReportToolStripMenuItem.Text = "Expenses Report"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(449, 6)
        '
        'PurchaseOrderToolStripMenuItem
        '
        Me.PurchaseOrderToolStripMenuItem.Name = "PurchaseOrderToolStripMenuItem"
        Me.PurchaseOrderToolStripMenuItem.Size = New System.Drawing.Size(452, 34)
        Me.PurchaseOrderToolStripMenuItem.Text = "Purchase Orders"
        '
        'MI_Reports_Stock_Report
        '
        Me.MI_Reports_Stock_Report.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StockReportToolStripMenuItem, Me.StockTraceReportToolStripMenuItem, Me.StockExpiryLogToolStripMenuItem})
        Me.MI_Reports_Stock_Report.Name = "MI_Reports_Stock_Report"
        Me.MI_Reports_Stock_Report.Size = New System.Drawing.Size(452, 34)
        Me.MI_Reports_Stock_Report.Text = "Stock Report"
        '
        'StockReportToolStripMenuItem
        '
        Me.StockReportToolStripMenuItem.Name = "StockReportToolStripMenuItem"
        Me.StockReportToolStripMenuItem.Size = New System.Drawing.Size(334, 34)
        Me.StockReportToolStripMenuItem.Text = "Stock Report"
        '
        'StockTraceReportToolStripMenuItem
        '
        Me.StockTraceReportToolStripMenuItem.Name = "StockTraceReportToolStripMenuItem"
        Me.StockTraceReportToolStripMenuItem.Size = New System.Drawing.Size(334, 34)
        Me.StockTraceReportToolStripMenuItem.Text = "Stock Trace Report"
        '
        'StockExpiryLogToolStripMenuItem
        '
        Me.StockExpiryLogToolStripMenuItem.Name = "StockExpiryLogToolStripMenuItem"
        Me.StockExpiryLogToolStripMenuItem.Size = New System.Drawing.Size(334, 34)
        Me.StockExpiryLogToolStripMenuItem.Text = "Stock Expiry Log"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(449, 6)
        '
        'InvoiceReturnsReportToolStripMenuItem
        '
        Me.InvoiceReturnsReportToolStripMenuItem.Name = "InvoiceReturnsReportToolStripMenuItem"
        Me.InvoiceReturnsReportToolStripMenuItem.Size = New System.Drawing.Size(452, 34)
        Me.InvoiceReturnsReportToolStripMenuItem.Text = "Invoice Returns Report"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(449, 6)
        '
        'AdjustmentToolStripMenuItem
        '
        Me.AdjustmentToolStripMenuItem.Name = "AdjustmentToolStripMenuItem"
        Me.AdjustmentToolStripMenuItem.Size = New System.Drawing.Size(452, 34)
        Me.AdjustmentToolStripMenuItem.Text = "Adjustments Report"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(449, 6)
        '
        'MI_Stats_Report_Half
        '
        Me.MI_Stats_Report_Half.Name = "MI_Stats_Report_Half"
        Me.MI_Stats_Report_Half.Size = New System.Drawing.Size(452, 34)
        Me.MI_Stats_Report_Half.Text = "Statistics Report"
        Me.MI_Stats_Report_Half.Visible = False
        '
        'StatisticsReportFullToolStripMenuItem
        '
        Me.StatisticsReportFullToolStripMenuItem.Name = "StatisticsReportFullToolStripMenuItem"
        Me.StatisticsReportFullToolStripMenuItem.Size = New System.Drawing.Size(452, 34)
        Me.StatisticsReportFullToolStripMenuItem.Text = "Statistics Report"
        '
        'MI_Charts
        '
        Me.MI_Charts.Name = "MI_Charts"
        Me.MI_Charts.Size = New System.Drawing.Size(452, 34)
        Me.MI_Charts.Text = "Statistics Charts"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(449, 6)
        '
        'MI_Reports_Cancelled_Appointments
        '
        Me.MI_Reports_Cancelled_Appointments.Name = "MI_Reports_Cancelled_Appointments"
        Me.MI_Reports_Cancelled_Appointments.Size = New System.Drawing.Size(452, 34)
        Me.MI_Reports_Cancelled_Appointments.Text = "Cancelled Appointments"
        '
        'TM_Reports_Reservations_Log
        '
        Me.TM_Reports_Reservations_Log.Name = "TM_Reports_Reservations_Log"
        Me.TM_Reports_Reservations_Log.Size = New System.Drawing.Size(452, 34)
        Me.TM_Reports_Reservations_Log.Text = "Reservations Log"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(449, 6)
        '
        'MI_Reports_Transfered_Items_Branch
        '
        Me.MI_Reports_Transfered_Items_Branch.Name = "MI_Reports_Transfered_Items_Branch"
        Me.MI_Reports_Transfered_Items_Branch.Size = New System.Drawing.Size(452, 34)
        Me.MI_Reports_Transfered_Items_Branch.Text = "Tranferred Items"
        '
        'MI_Attendance
        '
        Me.MI_Attendance.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AttendanceReportPerUserToolStripMenuItem})
        Me.MI_Attendance.Name = "MI_Attendance"
        Me.MI_Attendance.Size = New System.Drawing.Size(452, 34)
        Me.MI_Attendance.Text = "Attendance"
        '
        'AttendanceReportPerUserToolStripMenuItem
        '
        Me.AttendanceReportPerUserToolStripMenuItem.Name = "AttendanceReportPerUserToolStripMenuItem"
        Me.AttendanceReportPerUserToolStripMenuItem.Size = New System.Drawing.Size(443, 34)
        Me.AttendanceReportPerUserToolStripMenuItem.Text = "Attendance Report Per User"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(305, 6)
        '
        'CliensToolStripMenuItem
        '
        Me.CliensToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListOfClientsToolStripMenuItem, Me.ClientStatementToolStripMenuItem1, Me.ClientDetailsToolStripMenuItem, Me.ToolStripSeparator26, Me.MI_Reports_Clients_sessions, Me.ClientsConsumptionStatsToolStripMenuItem})
        Me.CliensToolStripMenuItem.Name = "CliensToolStripMenuItem"
        Me.CliensToolStripMenuItem.Size = New System.Drawing.Size(308, 34)
        Me.CliensToolStripMenuItem.Text = "Clients"
        '
        'ListOfClientsToolStripMenuItem
        '
        Me.ListOfClientsToolStripMenuItem.Name = "ListOfClientsToolStripMenuItem"
        Me.ListOfClientsToolStripMenuItem.Size = New System.Drawing.Size(422, 34)
        Me.ListOfClientsToolStripMenuItem.Text = "List Of Clients"
        '
        'ClientStatementToolStripMenuItem1
        '
        Me.ClientStatementToolStripMenuItem1.Name = "ClientStatementToolStripMenuItem1"
        Me.ClientStatementToolStripMenuItem1.Size = New System.Drawing.Size(422, 34)
        Me.ClientStatementToolStripMenuItem1.Text = "Client Statement"
        '
        'ClientDetailsToolStripMenuItem
        '
        Me.ClientDetailsToolStripMenuItem.Name = "ClientDetailsToolStripMenuItem"
        Me.ClientDetailsToolStripMenuItem.Size = New System.Drawing.Size(422, 34)
        Me.ClientDetailsToolStripMenuItem.Text = "Client Details"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(419, 6)
        '
        'MI_Reports_Clients_sessions
        '
        Me.MI_Reports_Clients_sessions.Name = "MI_Reports_Clients_sessions"
        Me.MI_Reports_Clients_sessions.Size = New System.Drawing.Size(422, 34)
        Me.MI_Reports_Clients_sessions.Text = "Clients Sessions"
        '
        'ClientsConsumptionStatsToolStripMenuItem
        '
        Me.ClientsConsumptionStatsToolStripMenuItem.Name = "ClientsConsumptionStatsToolStripMenuItem"
        Me.ClientsConsumptionStatsToolStripMenuItem.Size = New System.Drawing.Size(422, 34)
        Me.ClientsConsumptionStatsToolStripMenuItem.Text = "Clients Consumption Stats"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(305, 6)
        '
        'MI_AccountsToolStripMenuItem1
        '
        Me.MI_AccountsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccountListToolStripMenuItem, Me.AccountStatementToolStripMenuItem})
        Me.MI_AccountsToolStripMenuItem1.Name = "MI_AccountsToolStripMenuItem1"
        Me.MI_AccountsToolStripMenuItem1.Size = New System.Drawing.Size(308, 34)
        Me.MI_AccountsToolStripMenuItem1.Text = "Accounts"
        '
        'AccountListToolStripMenuItem
        '
        Me.AccountListToolStripMenuItem.Name = "AccountListToolStripMenuItem"
        Me.AccountListToolStripMenuItem.Size = New System.Drawing.Size(336, 34)
        Me.AccountListToolStripMenuItem.Text = "List of account"
        '
        'AccountStatementToolStripMenuItem
        '
        Me.AccountStatementToolStripMenuItem.Name = "AccountStatementToolStripMenuItem"
        Me.AccountStatementToolStripMenuItem.Size = New System.Drawing.Size(336, 34)
        Me.AccountStatementToolStripMenuItem.Text = "Account Statement"
        '
        'MI_Reports_Helpers_Report
        '
        Me.MI_Reports_Helpers_Report.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SMSRemindersToolStripMenuItem1})
        Me.MI_Reports_Helpers_Report.Name = "MI_Reports_Helpers_Report"
        Me.MI_Reports_Helpers_Report.Size = New System.Drawing.Size(308, 34)
        Me.MI_Reports_Helpers_Report.Text = "Helpers Reports"
        '
        'SMSRemindersToolStripMenuItem1
        '
        Me.SMSRemindersToolStripMenuItem1.Name = "SMSRemindersToolStripMenuItem1"
        Me.SMSRemindersToolStripMenuItem1.Size = New System.Drawing.Size(321, 34)
        Me.SMSRemindersToolStripMenuItem1.Text = "Reminders Report"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.MI_Admin_Portal, Me.AdminLayoutCustomizationToolStripMenuItem, Me.MI_Maintenance, Me.ToolStripSeparator7, Me.MI_Import_Data_From_Backup, Me.MI_Import_Stock_CSV, Me.ImportOtherContactsFromCSVFileToolStripMenuItem, Me.ToolStripSeparator32, Me.RetrieveDeletedOrdersToolStripMenuItem, Me.ToolStripMenuItem1, Me.DownloadLatestVersionToolStripMenuItem, Me.SwitchArabicToolStripMenuItem})
        Me.HelpToolStripMenuItem.Image = CType(resources.GetObject("HelpToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(103, 33)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(557, 34)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'MI_Admin_Portal
        '
        Me.MI_Admin_Portal.Name = "MI_Admin_Portal"
        Me.MI_Admin_Portal.Size = New System.Drawing.Size(557, 34)
        Me.MI_Admin_Portal.Text = "Admin Portal"
        '
        'AdminLayoutCustomizationToolStripMenuItem
        '
        Me.AdminLayoutCustomizationToolStripMenuItem.Name = "AdminLayoutCustomizationToolStripMenuItem"
        Me.AdminLayoutCustomizationToolStripMenuItem.Size = New System.Drawing.Size(557, 34)
        Me.AdminLayoutCustomizationToolStripMenuItem.Text = "Admin Layout Customization"
        '
        'MI_Maintenance
        '
        Me.MI_Maintenance.Name = "MI_Maintenance"
        Me.MI_Maintenance.Size = New System.Drawing.Size(557, 34)
        Me.MI_Maintenance.Text = "Maintenance"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(554, 6)
        '
        'MI_Import_Data_From_Backup
        '
        Me.MI_Import_Data_From_Backup.Name = "MI_Import_Data_From_Backup"
        Me.MI_Import_Data_From_Backup.Size = New System.Drawing.Size(557, 34)
        Me.MI_Import_Data_From_Backup.Text = "Import Data From Backup"
        '
        'MI_Import_Stock_CSV
        '
        Me.MI_Import_Stock_CSV.Name = "MI_Import_Stock_CSV"
        Me.MI_Import_Stock_CSV.Size = New System.Drawing.Size(557, 34)
        Me.MI_Import_Stock_CSV.Text = "Import Stock Data From CSV File"
        '
        'ImportOtherContactsFromCSVFileToolStripMenuItem
        '
        Me.ImportOtherContactsFromCSVFileToolStripMenuItem.Name = "ImportOtherContactsFromCSVFileToolStripMenuItem"
        Me.ImportOtherContactsFromCSVFileToolStripMenuItem.Size = New System.Drawing.Size(557, 34)
        Me.ImportOtherContactsFromCSVFileToolStripMenuItem.Text = "Import Other Contacts From CSV File"
        '
        'ToolStripSeparator32
        '
        Me.ToolStripSeparator32.Name = "ToolStripSeparator32"
        Me.ToolStripSeparator32.Size = New System.Drawing.Size(554, 6)
        '
        'RetrieveDeletedOrdersToolStripMenuItem
        '
        Me.RetrieveDeletedOrdersToolStripMenuItem.Name = "RetrieveDeletedOrdersToolStripMenuItem"
        Me.RetrieveDeletedOrdersToolStripMenuItem.Size = New System.Drawing.Size(557, 34)
        Me.RetrieveDeletedOrdersToolStripMenuItem.Text = "Retrieve Deleted Orders"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(557, 34)
        Me.ToolStripMenuItem1.Text = "Compress Images"
        '
        'DownloadLatestVersionToolStripMenuItem
        '
        Me.DownloadLatestVersionToolStripMenuItem.Name = "DownloadLatestVersionToolStripMenuItem"
        Me.DownloadLatestVersionToolStripMenuItem.Size = New System.Drawing.Size(557, 34)
        Me.DownloadLatestVersionToolStripMenuItem.Text = "Download Latest Version"
        '
        'SwitchArabicToolStripMenuItem
        '
        Me.SwitchArabicToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnglishToolStripMenuItem, Me.FrenchToolStripMenuItem, Me.SpanishToolStripMenuItem, Me.ItalianToolStripMenuItem, Me.DanishToolStripMenuItem, Me.IndonesianToolStripMenuItem, Me.ArabicToolStripMenuItem, Me.PortugueseToolStripMenuItem})
        Me.SwitchArabicToolStripMenuItem.Name = "SwitchArabicToolStripMenuItem"
        Me.SwitchArabicToolStripMenuItem.Size = New System.Drawing.Size(557, 34)
        Me.SwitchArabicToolStripMenuItem.Text = "Switch Language"
        '
        'EnglishToolStripMenuItem
        '
        Me.EnglishToolStripMenuItem.Name = "EnglishToolStripMenuItem"
        Me.EnglishToolStripMenuItem.Size = New System.Drawing.Size(240, 34)
        Me.EnglishToolStripMenuItem.Text = "English"
        '
        'FrenchToolStripMenuItem
        '
        Me.FrenchToolStripMenuItem.Name = "FrenchToolStripMenuItem"
        Me.FrenchToolStripMenuItem.Size = New System.Drawing.Size(240, 34)
        Me.FrenchToolStripMenuItem.Text = "French"
        '
        'SpanishToolStripMenuItem
        '
        Me.SpanishToolStripMenuItem.Name = "SpanishToolStripMenuItem"
        Me.SpanishToolStripMenuItem.Size = New System.Drawing.Size(240, 34)
        Me.SpanishToolStripMenuItem.Text = "Spanish"
        '
        'ItalianToolStripMenuItem
        '
        Me.ItalianToolStripMenuItem.Name = "ItalianToolStripMenuItem"
        Me.ItalianToolStripMenuItem.Size = New System.Drawing.Size(240, 34)
        Me.ItalianToolStripMenuItem.Text = "Italian"
        '
        'DanishToolStripMenuItem
        '
        Me.DanishToolStripMenuItem.Name = "DanishToolStripMenuItem"
        Me.DanishToolStripMenuItem.Size = New System.Drawing.Size(240, 34)
        Me.DanishToolStripMenuItem.Text = "Dutch"
        '
        'IndonesianToolStripMenuItem
        '
        Me.IndonesianToolStripMenuItem.Name = "IndonesianToolStripMenuItem"
        Me.IndonesianToolStripMenuItem.Size = New System.Drawing.Size(240, 34)
        Me.IndonesianToolStripMenuItem.Text = "Indonesian"
        '
        'ArabicToolStripMenuItem
        '
        Me.ArabicToolStripMenuItem.Name = "ArabicToolStripMenuItem"
        Me.ArabicToolStripMenuItem.Size = New System.Drawing.Size(240, 34)
        Me.ArabicToolStripMenuItem.Text = "Arabic"
        '
        'PortugueseToolStripMenuItem
        '
        Me.PortugueseToolStripMenuItem.Name = "PortugueseToolStripMenuItem"
        Me.PortugueseToolStripMenuItem.Size = New System.Drawing.Size(240, 34)
        Me.PortugueseToolStripMenuItem.Text = "Portuguese"
        '
        'DG_Temp
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG_Temp.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DG_Temp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Temp.DefaultCellStyle = DataGridViewCellStyle2
        Me.DG_Temp.Location = New System.Drawing.Point(1199, 911)
        Me.DG_Temp.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Temp.Name = "DG_Temp"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG_Temp.RowHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.DG_Temp.RowHeadersWidth = 51
        Me.DG_Temp.Size = New System.Drawing.Size(52, 32)
        Me.DG_Temp.TabIndex = 58
        Me.DG_Temp.Visible = False
        '
        'T_Rate_usd
        '
        Me.T_Rate_usd.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Rate_usd.ForeColor = System.Drawing.Color.Red
        Me.T_Rate_usd.Location = New System.Drawing.Point(1205, 867)
        Me.T_Rate_usd.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Rate_usd.Name = "T_Rate_usd"
        Me.T_Rate_usd.Size = New System.Drawing.Size(76, 34)
        Me.T_Rate_usd.TabIndex = 56
        Me.T_Rate_usd.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(604, 489)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(229, 29)
        Me.Label1.TabIndex = 64
        Me.Label1.Text = "OPERATION_DAY"
        Me.Label1.Visible = False
        '
        'T_Operation_Day
        '
        Me.T_Operation_Day.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Operation_Day.ForeColor = System.Drawing.Color.Red
        Me.T_Operation_Day.Location = New System.Drawing.Point(892, 482)
        Me.T_Operation_Day.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Operation_Day.Name = "T_Operation_Day"
        Me.T_Operation_Day.Size = New System.Drawing.Size(32, 34)
        Me.T_Operation_Day.TabIndex = 63
        Me.T_Operation_Day.Visible = False
        '
        'T_Operation_Day_Order_ID
        '
        Me.T_Operation_Day_Order_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Operation_Day_Order_ID.ForeColor = System.Drawing.Color.Red
        Me.T_Operation_Day_Order_ID.Location = New System.Drawing.Point(951, 791)
        Me.T_Operation_Day_Order_ID.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Operation_Day_Order_ID.Name = "T_Operation_Day_Order_ID"
        Me.T_Operation_Day_Order_ID.Size = New System.Drawing.Size(32, 34)
        Me.T_Operation_Day_Order_ID.TabIndex = 65
        Me.T_Operation_Day_Order_ID.Visible = False
        '
        'T_Shift_ID
        '
        Me.T_Shift_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Shift_ID.ForeColor = System.Drawing.Color.Red
        Me.T_Shift_ID.Location = New System.Drawing.Point(1153, 791)
        Me.T_Shift_ID.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Shift_ID.Name = "T_Shift_ID"
        Me.T_Shift_ID.Size = New System.Drawing.Size(32, 34)
        Me.T_Shift_ID.TabIndex = 351
        Me.T_Shift_ID.Visible = False
        '
        'DG_Temp1
        '
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle33.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle33.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle33.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle33.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG_Temp1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle33
        Me.DG_Temp1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Temp1.DefaultCellStyle = DataGridViewCellStyle34
        Me.DG_Temp1.Location = New System.Drawing.Point(995, 722)
        Me.DG_Temp1.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Temp1.Name = "DG_Temp1"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle35.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle35.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle35.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DG_Temp1.RowHeadersDefaultCellStyle = DataGridViewCellStyle35
        Me.DG_Temp1.RowHeadersWidth = 51
        Me.DG_Temp1.Size = New System.Drawing.Size(51, 32)
        Me.DG_Temp1.TabIndex = 406
        Me.DG_Temp1.Visible = False
        '
        'T_Employee
        '
        Me.T_Employee.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Employee.ForeColor = System.Drawing.Color.Red
        Me.T_Employee.Location = New System.Drawing.Point(812, 622)
        Me.T_Employee.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Employee.Name = "T_Employee"
        Me.T_Employee.Size = New System.Drawing.Size(32, 34)
        Me.T_Employee.TabIndex = 409
        Me.T_Employee.Visible = False
        '
        'T_Clock_Temp
        '
        Me.T_Clock_Temp.BackColor = System.Drawing.Color.DarkGray
        Me.T_Clock_Temp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_Clock_Temp.Font = New System.Drawing.Font("Palatino Linotype", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Clock_Temp.ForeColor = System.Drawing.Color.Black
        Me.T_Clock_Temp.Location = New System.Drawing.Point(497, 768)
        Me.T_Clock_Temp.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Clock_Temp.Multiline = True
        Me.T_Clock_Temp.Name = "T_Clock_Temp"
        Me.T_Clock_Temp.Size = New System.Drawing.Size(79, 44)
        Me.T_Clock_Temp.TabIndex = 489
        Me.T_Clock_Temp.Visible = False
        '
        'T_CLOCK
        '
        Me.T_CLOCK.BackColor = System.Drawing.Color.White
        Me.T_CLOCK.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_CLOCK.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.T_CLOCK.ForeColor = System.Drawing.Color.Black
        Me.T_CLOCK.Location = New System.Drawing.Point(216, 49)
        Me.T_CLOCK.Margin = New System.Windows.Forms.Padding(4)
        Me.T_CLOCK.Name = "T_CLOCK"
        Me.T_CLOCK.Size = New System.Drawing.Size(235, 20)
        Me.T_CLOCK.TabIndex = 491
        '
        'T_Date_Time
        '
        Me.T_Date_Time.BackColor = System.Drawing.Color.White
        Me.T_Date_Time.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_Date_Time.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Date_Time.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.T_Date_Time.Location = New System.Drawing.Point(203, 49)
        Me.T_Date_Time.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Date_Time.Name = "T_Date_Time"
        Me.T_Date_Time.Size = New System.Drawing.Size(436, 29)
        Me.T_Date_Time.TabIndex = 499
        Me.T_Date_Time.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_Name
        '
        Me.T_Name.BackColor = System.Drawing.Color.White
        Me.T_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_Name.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Name.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.T_Name.Location = New System.Drawing.Point(603, 111)
        Me.T_Name.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Name.Name = "T_Name"
        Me.T_Name.Size = New System.Drawing.Size(288, 29)
        Me.T_Name.TabIndex = 498
        Me.T_Name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_NUM
        '
        Me.T_NUM.BackColor = System.Drawing.Color.White
        Me.T_NUM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.T_NUM.Font = New System.Drawing.Font("Verdana", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_NUM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.T_NUM.Location = New System.Drawing.Point(520, 54)
        Me.T_NUM.Margin = New System.Windows.Forms.Padding(4)
        Me.T_NUM.Name = "T_NUM"
        Me.T_NUM.Size = New System.Drawing.Size(419, 45)
        Me.T_NUM.TabIndex = 497
        Me.T_NUM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1800
        '
        'T_Buffer
        '
        Me.T_Buffer.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.T_Buffer.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Buffer.ForeColor = System.Drawing.Color.White
        Me.T_Buffer.Location = New System.Drawing.Point(40, 863)
        Me.T_Buffer.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Buffer.Multiline = True
        Me.T_Buffer.Name = "T_Buffer"
        Me.T_Buffer.Size = New System.Drawing.Size(229, 38)
        Me.T_Buffer.TabIndex = 500
        Me.T_Buffer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.T_Buffer.Visible = False
        '
        'TIMER_Orders_Counter
        '
        Me.TIMER_Orders_Counter.Enabled = True
        Me.TIMER_Orders_Counter.Interval = 5000
        '
        'PB_DRASATEC
        '
        Me.PB_DRASATEC.BackgroundImage = CType(resources.GetObject("PB_DRASATEC.BackgroundImage"), System.Drawing.Image)
        Me.PB_DRASATEC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PB_DRASATEC.Location = New System.Drawing.Point(6, 53)
        Me.PB_DRASATEC.Margin = New System.Windows.Forms.Padding(4)
        Me.PB_DRASATEC.Name = "PB_DRASATEC"
        Me.PB_DRASATEC.Size = New System.Drawing.Size(168, 56)
        Me.PB_DRASATEC.TabIndex = 509
        Me.PB_DRASATEC.TabStop = False
        '
        'L_Unpaid_Orders
        '
        Me.L_Unpaid_Orders.AutoSize = True
        Me.L_Unpaid_Orders.BackColor = System.Drawing.Color.White
        Me.L_Unpaid_Orders.Font = New System.Drawing.Font("Gotham Bold", 14.2!)
        Me.L_Unpaid_Orders.ForeColor = System.Drawing.Color.Black
        Me.L_Unpaid_Orders.Location = New System.Drawing.Point(7, 41)
        Me.L_Unpaid_Orders.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Unpaid_Orders.Name = "L_Unpaid_Orders"
        Me.L_Unpaid_Orders.Size = New System.Drawing.Size(196, 29)
        Me.L_Unpaid_Orders.TabIndex = 508
        Me.L_Unpaid_Orders.Text = "Unpaid Orders:"
        '
        'L_Open_Orders
        '
        Me.L_Open_Orders.AutoSize = True
        Me.L_Open_Orders.BackColor = System.Drawing.Color.White
        Me.L_Open_Orders.Font = New System.Drawing.Font("Gotham Bold", 14.2!)
        Me.L_Open_Orders.ForeColor = System.Drawing.Color.Black
        Me.L_Open_Orders.Location = New System.Drawing.Point(7, 7)
        Me.L_Open_Orders.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Open_Orders.Name = "L_Open_Orders"
        Me.L_Open_Orders.Size = New System.Drawing.Size(176, 29)
        Me.L_Open_Orders.TabIndex = 507
        Me.L_Open_Orders.Text = "Open Orders:"
        '
        'P_Orders
        '
        Me.P_Orders.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P_Orders.Controls.Add(Me.L_General_3)
        Me.P_Orders.Controls.Add(Me.L_General_2)
        Me.P_Orders.Controls.Add(Me.L_General_1)
        Me.P_Orders.Controls.Add(Me.L_Pending_SMS)
        Me.P_Orders.Controls.Add(Me.L_Open_Orders)
        Me.P_Orders.Controls.Add(Me.L_Unpaid_Orders)
        Me.P_Orders.Location = New System.Drawing.Point(399, 238)
        Me.P_Orders.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Orders.Name = "P_Orders"
        Me.P_Orders.Size = New System.Drawing.Size(298, 212)
        Me.P_Orders.TabIndex = 512
        '
        'L_General_3
        '
        Me.L_General_3.AutoSize = True
        Me.L_General_3.BackColor = System.Drawing.Color.White
        Me.L_General_3.Font = New System.Drawing.Font("Gotham Bold", 14.2!)
        Me.L_General_3.ForeColor = System.Drawing.Color.Black
        Me.L_General_3.Location = New System.Drawing.Point(7, 177)
        Me.L_General_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_General_3.Name = "L_General_3"
        Me.L_General_3.Size = New System.Drawing.Size(147, 29)
        Me.L_General_3.TabIndex = 520
        Me.L_General_3.Text = "Liceneses :"
        '
        'L_General_2
        '
        Me.L_General_2.AutoSize = True
        Me.L_General_2.BackColor = System.Drawing.Color.White
        Me.L_General_2.Font = New System.Drawing.Font("Gotham Bold", 14.2!)
        Me.L_General_2.ForeColor = System.Drawing.Color.Black
        Me.L_General_2.Location = New System.Drawing.Point(7, 143)
        Me.L_General_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_General_2.Name = "L_General_2"
        Me.L_General_2.Size = New System.Drawing.Size(157, 29)
        Me.L_General_2.TabIndex = 519
        Me.L_General_2.Text = "Reminders :"
        '
        'L_General_1
        '
        Me.L_General_1.AutoSize = True
        Me.L_General_1.BackColor = System.Drawing.Color.White
        Me.L_General_1.Font = New System.Drawing.Font("Gotham Bold", 14.2!)
        Me.L_General_1.ForeColor = System.Drawing.Color.Black
        Me.L_General_1.Location = New System.Drawing.Point(7, 110)
        Me.L_General_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_General_1.Name = "L_General_1"
        Me.L_General_1.Size = New System.Drawing.Size(130, 29)
        Me.L_General_1.TabIndex = 518
        Me.L_General_1.Text = "Birthday :"
        '
        'L_Pending_SMS
        '
        Me.L_Pending_SMS.AutoSize = True
        Me.L_Pending_SMS.BackColor = System.Drawing.Color.White
        Me.L_Pending_SMS.Font = New System.Drawing.Font("Gotham Bold", 14.2!)
        Me.L_Pending_SMS.ForeColor = System.Drawing.Color.Black
        Me.L_Pending_SMS.Location = New System.Drawing.Point(7, 75)
        Me.L_Pending_SMS.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Pending_SMS.Name = "L_Pending_SMS"
        Me.L_Pending_SMS.Size = New System.Drawing.Size(178, 29)
        Me.L_Pending_SMS.TabIndex = 517
        Me.L_Pending_SMS.Text = "Pending SMS:"
        '
        'BP_Refresh
        '
        Me.BP_Refresh.BackColor = System.Drawing.Color.White
        Me.BP_Refresh.BackgroundImage = CType(resources.GetObject("BP_Refresh.BackgroundImage"), System.Drawing.Image)
        Me.BP_Refresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Refresh.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.BP_Refresh.FlatAppearance.BorderSize = 0
        Me.BP_Refresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Refresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Refresh.ForeColor = System.Drawing.Color.Black
        Me.BP_Refresh.Location = New System.Drawing.Point(224, 86)
        Me.BP_Refresh.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.BP_Refresh.Name = "BP_Refresh"
        Me.BP_Refresh.Size = New System.Drawing.Size(45, 45)
        Me.BP_Refresh.TabIndex = 18780
        Me.BP_Refresh.UseVisualStyleBackColor = False
        '
        'L_Appt_All
        '
        Me.L_Appt_All.AutoSize = True
        Me.L_Appt_All.BackColor = System.Drawing.Color.White
        Me.L_Appt_All.Font = New System.Drawing.Font("Gotham Bold", 14.2!)
        Me.L_Appt_All.ForeColor = System.Drawing.Color.Black
        Me.L_Appt_All.Location = New System.Drawing.Point(7, 15)
        Me.L_Appt_All.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Appt_All.Name = "L_Appt_All"
        Me.L_Appt_All.Size = New System.Drawing.Size(192, 29)
        Me.L_Appt_All.TabIndex = 509
        Me.L_Appt_All.Text = "Today's Appts:"
        '
        'P_Appt
        '
        Me.P_Appt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P_Appt.Controls.Add(Me.L_Appt_Checked_Out)
        Me.P_Appt.Controls.Add(Me.L_Appt_Checked_In)
        Me.P_Appt.Controls.Add(Me.L_Appt_All)
        Me.P_Appt.Controls.Add(Me.L_Appt_Confirmed)
        Me.P_Appt.Location = New System.Drawing.Point(705, 236)
        Me.P_Appt.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Appt.Name = "P_Appt"
        Me.P_Appt.Size = New System.Drawing.Size(307, 212)
        Me.P_Appt.TabIndex = 513
        '
        'L_Appt_Checked_Out
        '
        Me.L_Appt_Checked_Out.AutoSize = True
        Me.L_Appt_Checked_Out.BackColor = System.Drawing.Color.White
        Me.L_Appt_Checked_Out.Font = New System.Drawing.Font("Gotham Bold", 14.2!)
        Me.L_Appt_Checked_Out.ForeColor = System.Drawing.Color.Black
        Me.L_Appt_Checked_Out.Location = New System.Drawing.Point(7, 165)
        Me.L_Appt_Checked_Out.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Appt_Checked_Out.Name = "L_Appt_Checked_Out"
        Me.L_Appt_Checked_Out.Size = New System.Drawing.Size(261, 29)
        Me.L_Appt_Checked_Out.TabIndex = 510
        Me.L_Appt_Checked_Out.Text = "Appts Checked-Out:"
        '
        'L_Appt_Checked_In
        '
        Me.L_Appt_Checked_In.AutoSize = True
        Me.L_Appt_Checked_In.BackColor = System.Drawing.Color.White
        Me.L_Appt_Checked_In.Font = New System.Drawing.Font("Gotham Bold", 14.2!)
        Me.L_Appt_Checked_In.ForeColor = System.Drawing.Color.Black
        Me.L_Appt_Checked_In.Location = New System.Drawing.Point(7, 114)
        Me.L_Appt_Checked_In.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Appt_Checked_In.Name = "L_Appt_Checked_In"
        Me.L_Appt_Checked_In.Size = New System.Drawing.Size(239, 29)
        Me.L_Appt_Checked_In.TabIndex = 507
        Me.L_Appt_Checked_In.Text = "Appts Checked-In:"
        '
        'L_Appt_Confirmed
        '
        Me.L_Appt_Confirmed.AutoSize = True
        Me.L_Appt_Confirmed.BackColor = System.Drawing.Color.White
        Me.L_Appt_Confirmed.Font = New System.Drawing.Font("Gotham Bold", 14.2!)
        Me.L_Appt_Confirmed.ForeColor = System.Drawing.Color.Black
        Me.L_Appt_Confirmed.Location = New System.Drawing.Point(7, 65)
        Me.L_Appt_Confirmed.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Appt_Confirmed.Name = "L_Appt_Confirmed"
        Me.L_Appt_Confirmed.Size = New System.Drawing.Size(229, 29)
        Me.L_Appt_Confirmed.TabIndex = 508
        Me.L_Appt_Confirmed.Text = "Confirmed Appts:"
        '
        'L_Backup
        '
        Me.L_Backup.AutoSize = True
        Me.L_Backup.BackColor = System.Drawing.Color.White
        Me.L_Backup.Font = New System.Drawing.Font("Gotham Bold", 16.2!)
        Me.L_Backup.ForeColor = System.Drawing.Color.Black
        Me.L_Backup.Location = New System.Drawing.Point(1331, 143)
        Me.L_Backup.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_Backup.Name = "L_Backup"
        Me.L_Backup.Size = New System.Drawing.Size(480, 34)
        Me.L_Backup.TabIndex = 509
        Me.L_Backup.Text = "Backup in progress please wait..."
        Me.L_Backup.Visible = False
        '
        'B_SMS_REPORT
        '
        Me.B_SMS_REPORT.BackColor = System.Drawing.Color.Gray
        Me.B_SMS_REPORT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_SMS_REPORT.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_SMS_REPORT.FlatAppearance.BorderSize = 0
        Me.B_SMS_REPORT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_SMS_REPORT.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.B_SMS_REPORT.ForeColor = System.Drawing.Color.White
        Me.B_SMS_REPORT.Location = New System.Drawing.Point(192, 138)
        Me.B_SMS_REPORT.Margin = New System.Windows.Forms.Padding(4)
        Me.B_SMS_REPORT.Name = "B_SMS_REPORT"
        Me.B_SMS_REPORT.Size = New System.Drawing.Size(199, 39)
        Me.B_SMS_REPORT.TabIndex = 2016
        Me.B_SMS_REPORT.Text = "SMS REPORT"
        Me.B_SMS_REPORT.UseVisualStyleBackColor = False
        '
        'B_Send_SMS
        '
        Me.B_Send_SMS.BackColor = System.Drawing.Color.Gray
        Me.B_Send_SMS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Send_SMS.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Send_SMS.FlatAppearance.BorderSize = 0
        Me.B_Send_SMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Send_SMS.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.B_Send_SMS.ForeColor = System.Drawing.Color.White
        Me.B_Send_SMS.Location = New System.Drawing.Point(10, 138)
        Me.B_Send_SMS.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Send_SMS.Name = "B_Send_SMS"
        Me.B_Send_SMS.Size = New System.Drawing.Size(153, 39)
        Me.B_Send_SMS.TabIndex = 2017
        Me.B_Send_SMS.Text = "SEND SMS"
        Me.B_Send_SMS.UseVisualStyleBackColor = False
        '
        'P_Main_Image
        '
        Me.P_Main_Image.BackgroundImage = CType(resources.GetObject("P_Main_Image.BackgroundImage"), System.Drawing.Image)
        Me.P_Main_Image.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P_Main_Image.Location = New System.Drawing.Point(931, 57)
        Me.P_Main_Image.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Main_Image.Name = "P_Main_Image"
        Me.P_Main_Image.Size = New System.Drawing.Size(373, 176)
        Me.P_Main_Image.TabIndex = 2018
        Me.P_Main_Image.TabStop = False
        Me.P_Main_Image.Visible = False
        '
        'P_Main
        '
        Me.P_Main.Controls.Add(Me.P7)
        Me.P_Main.Controls.Add(Me.P6)
        Me.P_Main.Controls.Add(Me.P5)
        Me.P_Main.Controls.Add(Me.P4)
        Me.P_Main.Controls.Add(Me.P2)
        Me.P_Main.Controls.Add(Me.P3)
        Me.P_Main.Controls.Add(Me.P1)
        Me.P_Main.Location = New System.Drawing.Point(0, 236)
        Me.P_Main.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.P_Main.Name = "P_Main"
        Me.P_Main.Size = New System.Drawing.Size(397, 406)
        Me.P_Main.TabIndex = 2028
        '
        'P7
        '
        Me.P7.Controls.Add(Me.B_Reservations)
        Me.P7.Dock = System.Windows.Forms.DockStyle.Top
        Me.P7.Location = New System.Drawing.Point(0, 353)
        Me.P7.Margin = New System.Windows.Forms.Padding(4)
        Me.P7.Name = "P7"
        Me.P7.Size = New System.Drawing.Size(397, 98)
        Me.P7.TabIndex = 2041
        '
        'B_Reservations
        '
        Me.B_Reservations.BackColor = System.Drawing.Color.Gray
        Me.B_Reservations.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Reservations.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Reservations.FlatAppearance.BorderSize = 0
        Me.B_Reservations.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Reservations.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.B_Reservations.ForeColor = System.Drawing.Color.White
        Me.B_Reservations.Location = New System.Drawing.Point(0, -1)
        Me.B_Reservations.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Reservations.Name = "B_Reservations"
        Me.B_Reservations.Size = New System.Drawing.Size(391, 56)
        Me.B_Reservations.TabIndex = 2036
        Me.B_Reservations.Text = "RESERVATIONS"
        Me.B_Reservations.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Reservations.UseVisualStyleBackColor = False
        '
        'P6
        '
        Me.P6.Controls.Add(Me.B_Check_Order_Status)
        Me.P6.Controls.Add(Me.B_Check_Price)
        Me.P6.Controls.Add(Me.P_Price)
        Me.P6.Dock = System.Windows.Forms.DockStyle.Top
        Me.P6.Location = New System.Drawing.Point(0, 296)
        Me.P6.Margin = New System.Windows.Forms.Padding(4)
        Me.P6.Name = "P6"
        Me.P6.Size = New System.Drawing.Size(397, 57)
        Me.P6.TabIndex = 2040
        '
        'B_Check_Order_Status
        '
        Me.B_Check_Order_Status.BackColor = System.Drawing.Color.Gray
        Me.B_Check_Order_Status.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Check_Order_Status.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Check_Order_Status.FlatAppearance.BorderSize = 0
        Me.B_Check_Order_Status.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Check_Order_Status.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.B_Check_Order_Status.ForeColor = System.Drawing.Color.White
        Me.B_Check_Order_Status.Location = New System.Drawing.Point(0, 268)
        Me.B_Check_Order_Status.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Check_Order_Status.Name = "B_Check_Order_Status"
        Me.B_Check_Order_Status.Size = New System.Drawing.Size(497, 59)
        Me.B_Check_Order_Status.TabIndex = 2029
        Me.B_Check_Order_Status.Text = "Check Order Status"
        Me.B_Check_Order_Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Check_Order_Status.UseVisualStyleBackColor = False
        '
        'B_Check_Price
        '
        Me.B_Check_Price.BackColor = System.Drawing.Color.Gray
        Me.B_Check_Price.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Check_Price.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Check_Price.FlatAppearance.BorderSize = 0
        Me.B_Check_Price.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Check_Price.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.B_Check_Price.ForeColor = System.Drawing.Color.White
        Me.B_Check_Price.Location = New System.Drawing.Point(0, -6)
        Me.B_Check_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Check_Price.Name = "B_Check_Price"
        Me.B_Check_Price.Size = New System.Drawing.Size(391, 67)
        Me.B_Check_Price.TabIndex = 2037
        Me.B_Check_Price.Text = "CHECK PRICE"
        Me.B_Check_Price.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Check_Price.UseVisualStyleBackColor = False
        '
        'P_Price
        '
        Me.P_Price.Controls.Add(Me.Label5)
        Me.P_Price.Controls.Add(Me.T_Weight)
        Me.P_Price.Controls.Add(Me.Label3)
        Me.P_Price.Controls.Add(Me.T_Price)
        Me.P_Price.Controls.Add(Me.Label25)
        Me.P_Price.Controls.Add(Me.T_Barcode)
        Me.P_Price.Location = New System.Drawing.Point(16, 69)
        Me.P_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Price.Name = "P_Price"
        Me.P_Price.Size = New System.Drawing.Size(513, 191)
        Me.P_Price.TabIndex = 2029
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(16, 130)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 31)
        Me.Label5.TabIndex = 2028
        Me.Label5.Text = "Price"
        '
        'T_Weight
        '
        Me.T_Weight.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Weight.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.T_Weight.Location = New System.Drawing.Point(156, 69)
        Me.T_Weight.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Weight.Name = "T_Weight"
        Me.T_Weight.Size = New System.Drawing.Size(187, 37)
        Me.T_Weight.TabIndex = 2027
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(16, 73)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 31)
        Me.Label3.TabIndex = 2026
        Me.Label3.Text = "Weight"
        '
        'T_Price
        '
        Me.T_Price.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Price.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.T_Price.Location = New System.Drawing.Point(156, 127)
        Me.T_Price.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Price.Name = "T_Price"
        Me.T_Price.Size = New System.Drawing.Size(187, 37)
        Me.T_Price.TabIndex = 2025
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(41, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(16, 12)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(122, 31)
        Me.Label25.TabIndex = 2024
        Me.Label25.Text = "Barcode"
        '
        'T_Barcode
        '
        Me.T_Barcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Barcode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.T_Barcode.Location = New System.Drawing.Point(156, 9)
        Me.T_Barcode.Margin = New System.Windows.Forms.Padding(4)
        Me.T_Barcode.Name = "T_Barcode"
        Me.T_Barcode.Size = New System.Drawing.Size(275, 37)
        Me.T_Barcode.TabIndex = 2023
        '
        'P5
        '
        Me.P5.Controls.Add(Me.B_New_Client)
        Me.P5.Dock = System.Windows.Forms.DockStyle.Top
        Me.P5.Location = New System.Drawing.Point(0, 235)
        Me.P5.Margin = New System.Windows.Forms.Padding(4)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(397, 61)
        Me.P5.TabIndex = 2038
        '
        'B_New_Client
        '
        Me.B_New_Client.BackColor = System.Drawing.Color.Gray
        Me.B_New_Client.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_New_Client.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_New_Client.FlatAppearance.BorderSize = 0
        Me.B_New_Client.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_New_Client.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.B_New_Client.ForeColor = System.Drawing.Color.White
        Me.B_New_Client.Location = New System.Drawing.Point(0, -1)
        Me.B_New_Client.Margin = New System.Windows.Forms.Padding(4)
        Me.B_New_Client.Name = "B_New_Client"
        Me.B_New_Client.Size = New System.Drawing.Size(391, 69)
        Me.B_New_Client.TabIndex = 2036
        Me.B_New_Client.Text = "NEW CLIENT"
        Me.B_New_Client.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_New_Client.UseVisualStyleBackColor = False
        '
        'P4
        '
        Me.P4.Controls.Add(Me.B_New_Expense)
        Me.P4.Dock = System.Windows.Forms.DockStyle.Top
        Me.P4.Location = New System.Drawing.Point(0, 179)
        Me.P4.Margin = New System.Windows.Forms.Padding(4)
        Me.P4.Name = "P4"
        Me.P4.Size = New System.Drawing.Size(397, 56)
        Me.P4.TabIndex = 2037
        '
        'B_New_Expense
        '
        Me.B_New_Expense.BackColor = System.Drawing.Color.Gray
        Me.B_New_Expense.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_New_Expense.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_New_Expense.FlatAppearance.BorderSize = 0
        Me.B_New_Expense.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_New_Expense.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.B_New_Expense.ForeColor = System.Drawing.Color.White
        Me.B_New_Expense.Location = New System.Drawing.Point(0, -15)
        Me.B_New_Expense.Margin = New System.Windows.Forms.Padding(4)
        Me.B_New_Expense.Name = "B_New_Expense"
        Me.B_New_Expense.Size = New System.Drawing.Size(391, 71)
        Me.B_New_Expense.TabIndex = 2035
        Me.B_New_Expense.Text = "NEW EXPENSE"
        Me.B_New_Expense.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_New_Expense.UseVisualStyleBackColor = False
        '
        'P2
        '
        Me.P2.Controls.Add(Me.B_New_Appointment)
        Me.P2.Dock = System.Windows.Forms.DockStyle.Top
        Me.P2.Location = New System.Drawing.Point(0, 118)
        Me.P2.Margin = New System.Windows.Forms.Padding(4)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(397, 61)
        Me.P2.TabIndex = 2036
        '
        'B_New_Appointment
        '
        Me.B_New_Appointment.BackColor = System.Drawing.Color.Gray
        Me.B_New_Appointment.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_New_Appointment.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_New_Appointment.FlatAppearance.BorderSize = 0
        Me.B_New_Appointment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_New_Appointment.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.B_New_Appointment.ForeColor = System.Drawing.Color.White
        Me.B_New_Appointment.Location = New System.Drawing.Point(0, 0)
        Me.B_New_Appointment.Margin = New System.Windows.Forms.Padding(4)
        Me.B_New_Appointment.Name = "B_New_Appointment"
        Me.B_New_Appointment.Size = New System.Drawing.Size(391, 68)
        Me.B_New_Appointment.TabIndex = 2011
        Me.B_New_Appointment.Text = "APPOINTMENTS"
        Me.B_New_Appointment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_New_Appointment.UseVisualStyleBackColor = False
        '
        'P3
        '
        Me.P3.Controls.Add(Me.B_Order_Payment)
        Me.P3.Controls.Add(Me.B_Account_Payment_Voucher)
        Me.P3.Controls.Add(Me.B_Client_Receipt_Voucher)
        Me.P3.Controls.Add(Me.B_Cash_Management)
        Me.P3.Dock = System.Windows.Forms.DockStyle.Top
        Me.P3.Location = New System.Drawing.Point(0, 54)
        Me.P3.Margin = New System.Windows.Forms.Padding(4)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(397, 64)
        Me.P3.TabIndex = 2035
        '
        'B_Order_Payment
        '
        Me.B_Order_Payment.BackColor = System.Drawing.Color.Gray
        Me.B_Order_Payment.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Order_Payment.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.B_Order_Payment.FlatAppearance.BorderSize = 0
        Me.B_Order_Payment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Order_Payment.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.B_Order_Payment.ForeColor = System.Drawing.Color.White
        Me.B_Order_Payment.Location = New System.Drawing.Point(0, 137)
        Me.B_Order_Payment.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Order_Payment.Name = "B_Order_Payment"
        Me.B_Order_Payment.Size = New System.Drawing.Size(391, 43)
        Me.B_Order_Payment.TabIndex = 2028
        Me.B_Order_Payment.Text = "ORDER PAYMENT"
        Me.B_Order_Payment.UseVisualStyleBackColor = False
        '
        'B_Account_Payment_Voucher
        '
        Me.B_Account_Payment_Voucher.BackColor = System.Drawing.Color.Gray
        Me.B_Account_Payment_Voucher.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Account_Payment_Voucher.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.B_Account_Payment_Voucher.FlatAppearance.BorderSize = 0
        Me.B_Account_Payment_Voucher.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Account_Payment_Voucher.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.B_Account_Payment_Voucher.ForeColor = System.Drawing.Color.White
        Me.B_Account_Payment_Voucher.Location = New System.Drawing.Point(0, 97)
        Me.B_Account_Payment_Voucher.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Account_Payment_Voucher.Name = "B_Account_Payment_Voucher"
        Me.B_Account_Payment_Voucher.Size = New System.Drawing.Size(391, 40)
        Me.B_Account_Payment_Voucher.TabIndex = 2027
        Me.B_Account_Payment_Voucher.Text = "ACCOUNT PAYMENT VOUCHER"
        Me.B_Account_Payment_Voucher.UseVisualStyleBackColor = False
        '
        'B_Client_Receipt_Voucher
        '
        Me.B_Client_Receipt_Voucher.BackColor = System.Drawing.Color.Gray
        Me.B_Client_Receipt_Voucher.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Client_Receipt_Voucher.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.B_Client_Receipt_Voucher.FlatAppearance.BorderSize = 0
        Me.B_Client_Receipt_Voucher.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Client_Receipt_Voucher.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.B_Client_Receipt_Voucher.ForeColor = System.Drawing.Color.White
        Me.B_Client_Receipt_Voucher.Location = New System.Drawing.Point(0, 58)
        Me.B_Client_Receipt_Voucher.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Client_Receipt_Voucher.Name = "B_Client_Receipt_Voucher"
        Me.B_Client_Receipt_Voucher.Size = New System.Drawing.Size(391, 40)
        Me.B_Client_Receipt_Voucher.TabIndex = 2025
        Me.B_Client_Receipt_Voucher.Text = "CLIENT RECEIPT VOUCHER"
        Me.B_Client_Receipt_Voucher.UseVisualStyleBackColor = False
        '
        'B_Cash_Management
        '
        Me.B_Cash_Management.BackColor = System.Drawing.Color.Gray
        Me.B_Cash_Management.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Cash_Management.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Cash_Management.FlatAppearance.BorderSize = 0
        Me.B_Cash_Management.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Cash_Management.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.B_Cash_Management.ForeColor = System.Drawing.Color.White
        Me.B_Cash_Management.Location = New System.Drawing.Point(0, 0)
        Me.B_Cash_Management.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Cash_Management.Name = "B_Cash_Management"
        Me.B_Cash_Management.Size = New System.Drawing.Size(391, 60)
        Me.B_Cash_Management.TabIndex = 2012
        Me.B_Cash_Management.Text = "CASH MANAGEMENT"
        Me.B_Cash_Management.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Cash_Management.UseVisualStyleBackColor = False
        '
        'P1
        '
        Me.P1.Controls.Add(Me.B_Repair_Order)
        Me.P1.Controls.Add(Me.B_Consignment_Actions)
        Me.P1.Controls.Add(Me.B_Sales_Return)
        Me.P1.Controls.Add(Me.B_Consignment_Open)
        Me.P1.Controls.Add(Me.B_Consignment_New)
        Me.P1.Controls.Add(Me.B_Sales_Open_Orders)
        Me.P1.Controls.Add(Me.B_Sales_New)
        Me.P1.Controls.Add(Me.B_Sales_Orders)
        Me.P1.Dock = System.Windows.Forms.DockStyle.Top
        Me.P1.Location = New System.Drawing.Point(0, 0)
        Me.P1.Margin = New System.Windows.Forms.Padding(4)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(397, 54)
        Me.P1.TabIndex = 2027
        '
        'B_Repair_Order
        '
        Me.B_Repair_Order.BackColor = System.Drawing.Color.Gray
        Me.B_Repair_Order.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Repair_Order.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Repair_Order.FlatAppearance.BorderSize = 0
        Me.B_Repair_Order.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Repair_Order.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.B_Repair_Order.ForeColor = System.Drawing.Color.White
        Me.B_Repair_Order.Location = New System.Drawing.Point(0, 136)
        Me.B_Repair_Order.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Repair_Order.Name = "B_Repair_Order"
        Me.B_Repair_Order.Size = New System.Drawing.Size(391, 39)
        Me.B_Repair_Order.TabIndex = 2031
        Me.B_Repair_Order.Text = "REPAIR ORDER"
        Me.B_Repair_Order.UseVisualStyleBackColor = False
        '
        'B_Consignment_Actions
        '
        Me.B_Consignment_Actions.BackColor = System.Drawing.Color.Gray
        Me.B_Consignment_Actions.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Consignment_Actions.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Consignment_Actions.FlatAppearance.BorderSize = 0
        Me.B_Consignment_Actions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Consignment_Actions.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.B_Consignment_Actions.ForeColor = System.Drawing.Color.White
        Me.B_Consignment_Actions.Location = New System.Drawing.Point(0, 292)
        Me.B_Consignment_Actions.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Consignment_Actions.Name = "B_Consignment_Actions"
        Me.B_Consignment_Actions.Size = New System.Drawing.Size(391, 39)
        Me.B_Consignment_Actions.TabIndex = 2030
        Me.B_Consignment_Actions.Text = "CONSIGNMENT ACTIONS"
        Me.B_Consignment_Actions.UseVisualStyleBackColor = False
        '
        'B_Sales_Return
        '
        Me.B_Sales_Return.BackColor = System.Drawing.Color.Gray
        Me.B_Sales_Return.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Sales_Return.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Sales_Return.FlatAppearance.BorderSize = 0
        Me.B_Sales_Return.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Sales_Return.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.B_Sales_Return.ForeColor = System.Drawing.Color.White
        Me.B_Sales_Return.Location = New System.Drawing.Point(0, 175)
        Me.B_Sales_Return.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Sales_Return.Name = "B_Sales_Return"
        Me.B_Sales_Return.Size = New System.Drawing.Size(391, 39)
        Me.B_Sales_Return.TabIndex = 2029
        Me.B_Sales_Return.Text = "SALES RETURN"
        Me.B_Sales_Return.UseVisualStyleBackColor = False
        '
        'B_Consignment_Open
        '
        Me.B_Consignment_Open.BackColor = System.Drawing.Color.Gray
        Me.B_Consignment_Open.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Consignment_Open.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Consignment_Open.FlatAppearance.BorderSize = 0
        Me.B_Consignment_Open.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Consignment_Open.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.B_Consignment_Open.ForeColor = System.Drawing.Color.White
        Me.B_Consignment_Open.Location = New System.Drawing.Point(0, 253)
        Me.B_Consignment_Open.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Consignment_Open.Name = "B_Consignment_Open"
        Me.B_Consignment_Open.Size = New System.Drawing.Size(391, 39)
        Me.B_Consignment_Open.TabIndex = 2028
        Me.B_Consignment_Open.Text = "CONSIGNMENT OPEN"
        Me.B_Consignment_Open.UseVisualStyleBackColor = False
        '
        'B_Consignment_New
        '
        Me.B_Consignment_New.BackColor = System.Drawing.Color.Gray
        Me.B_Consignment_New.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Consignment_New.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Consignment_New.FlatAppearance.BorderSize = 0
        Me.B_Consignment_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Consignment_New.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.B_Consignment_New.ForeColor = System.Drawing.Color.White
        Me.B_Consignment_New.Location = New System.Drawing.Point(0, 214)
        Me.B_Consignment_New.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Consignment_New.Name = "B_Consignment_New"
        Me.B_Consignment_New.Size = New System.Drawing.Size(391, 39)
        Me.B_Consignment_New.TabIndex = 2027
        Me.B_Consignment_New.Text = "CONSIGNMENT NEW"
        Me.B_Consignment_New.UseVisualStyleBackColor = False
        '
        'B_Sales_Open_Orders
        '
        Me.B_Sales_Open_Orders.BackColor = System.Drawing.Color.Gray
        Me.B_Sales_Open_Orders.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Sales_Open_Orders.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Sales_Open_Orders.FlatAppearance.BorderSize = 0
        Me.B_Sales_Open_Orders.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Sales_Open_Orders.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.B_Sales_Open_Orders.ForeColor = System.Drawing.Color.White
        Me.B_Sales_Open_Orders.Location = New System.Drawing.Point(0, 97)
        Me.B_Sales_Open_Orders.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Sales_Open_Orders.Name = "B_Sales_Open_Orders"
        Me.B_Sales_Open_Orders.Size = New System.Drawing.Size(391, 39)
        Me.B_Sales_Open_Orders.TabIndex = 2026
        Me.B_Sales_Open_Orders.Text = "SALES OPEN ORDER"
        Me.B_Sales_Open_Orders.UseVisualStyleBackColor = False
        '
        'B_Sales_New
        '
        Me.B_Sales_New.BackColor = System.Drawing.Color.Gray
        Me.B_Sales_New.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Sales_New.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Sales_New.FlatAppearance.BorderSize = 0
        Me.B_Sales_New.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Sales_New.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.B_Sales_New.ForeColor = System.Drawing.Color.White
        Me.B_Sales_New.Location = New System.Drawing.Point(0, 58)
        Me.B_Sales_New.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Sales_New.Name = "B_Sales_New"
        Me.B_Sales_New.Size = New System.Drawing.Size(391, 39)
        Me.B_Sales_New.TabIndex = 2025
        Me.B_Sales_New.Text = "SALES NEW"
        Me.B_Sales_New.UseVisualStyleBackColor = False
        '
        'B_Sales_Orders
        '
        Me.B_Sales_Orders.BackColor = System.Drawing.Color.Gray
        Me.B_Sales_Orders.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Sales_Orders.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.B_Sales_Orders.FlatAppearance.BorderSize = 0
        Me.B_Sales_Orders.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Sales_Orders.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.B_Sales_Orders.ForeColor = System.Drawing.Color.White
        Me.B_Sales_Orders.Location = New System.Drawing.Point(0, 2)
        Me.B_Sales_Orders.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Sales_Orders.Name = "B_Sales_Orders"
        Me.B_Sales_Orders.Size = New System.Drawing.Size(391, 56)
        Me.B_Sales_Orders.TabIndex = 2012
        Me.B_Sales_Orders.Text = "ORDERS MANAGEMENT"
        Me.B_Sales_Orders.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_Sales_Orders.UseVisualStyleBackColor = False
        '
        'P_Order
        '
        Me.P_Order.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P_Order.Controls.Add(Me.B_O_Close)
        Me.P_Order.Controls.Add(Me.P_O_Delivery)
        Me.P_Order.Controls.Add(Me.L_O_Delivery_Status)
        Me.P_Order.Controls.Add(Me.L_O_Total)
        Me.P_Order.Controls.Add(Me.L_O_Type)
        Me.P_Order.Controls.Add(Me.L_O_Balance)
        Me.P_Order.Controls.Add(Me.L_O_Status)
        Me.P_Order.Controls.Add(Me.L_O_Client)
        Me.P_Order.Controls.Add(Me.Label13)
        Me.P_Order.Controls.Add(Me.T_O_Number)
        Me.P_Order.Location = New System.Drawing.Point(951, 263)
        Me.P_Order.Margin = New System.Windows.Forms.Padding(4)
        Me.P_Order.Name = "P_Order"
        Me.P_Order.Size = New System.Drawing.Size(1047, 588)
        Me.P_Order.TabIndex = 2038
        Me.P_Order.Visible = False
        '
        'B_O_Close
        '
        Me.B_O_Close.BackColor = System.Drawing.Color.Gray
        Me.B_O_Close.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_O_Close.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_O_Close.FlatAppearance.BorderSize = 0
        Me.B_O_Close.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_O_Close.Font = New System.Drawing.Font("Gotham Bold", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_O_Close.ForeColor = System.Drawing.Color.White
        Me.B_O_Close.Location = New System.Drawing.Point(805, 460)
        Me.B_O_Close.Margin = New System.Windows.Forms.Padding(4)
        Me.B_O_Close.Name = "B_O_Close"
        Me.B_O_Close.Size = New System.Drawing.Size(164, 62)
        Me.B_O_Close.TabIndex = 18646
        Me.B_O_Close.Text = "CLOSE"
        Me.B_O_Close.UseVisualStyleBackColor = False
        '
        'P_O_Delivery
        '
        Me.P_O_Delivery.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.P_O_Delivery.Controls.Add(Me.Button4)
        Me.P_O_Delivery.Controls.Add(Me.L_O_D_Delivered_By)
        Me.P_O_Delivery.Controls.Add(Me.L_O_D_Delivery_Time)
        Me.P_O_Delivery.Controls.Add(Me.Label8)
        Me.P_O_Delivery.Controls.Add(Me.T_O_D_Notes)
        Me.P_O_Delivery.Controls.Add(Me.Label6)
        Me.P_O_Delivery.Controls.Add(Me.T_O_D_Delivered_To)
        Me.P_O_Delivery.Location = New System.Drawing.Point(-3, 219)
        Me.P_O_Delivery.Margin = New System.Windows.Forms.Padding(4)
        Me.P_O_Delivery.Name = "P_O_Delivery"
        Me.P_O_Delivery.Size = New System.Drawing.Size(799, 312)
        Me.P_O_Delivery.TabIndex = 1961
        Me.P_O_Delivery.Visible = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Gray
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(603, 239)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(164, 62)
        Me.Button4.TabIndex = 18646
        Me.Button4.Text = "UPDATE"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'L_O_D_Delivered_By
        '
        Me.L_O_D_Delivered_By.AutoSize = True
        Me.L_O_D_Delivered_By.Font = New System.Drawing.Font("Gotham Bold", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_O_D_Delivered_By.ForeColor = System.Drawing.Color.Black
        Me.L_O_D_Delivered_By.Location = New System.Drawing.Point(15, 212)
        Me.L_O_D_Delivered_By.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_O_D_Delivered_By.Name = "L_O_D_Delivered_By"
        Me.L_O_D_Delivered_By.Size = New System.Drawing.Size(196, 34)
        Me.L_O_D_Delivered_By.TabIndex = 1967
        Me.L_O_D_Delivered_By.Text = "Delivered By"
        Me.L_O_D_Delivered_By.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_O_D_Delivery_Time
        '
        Me.L_O_D_Delivery_Time.AutoSize = True
        Me.L_O_D_Delivery_Time.Font = New System.Drawing.Font("Gotham Bold", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_O_D_Delivery_Time.ForeColor = System.Drawing.Color.Black
        Me.L_O_D_Delivery_Time.Location = New System.Drawing.Point(15, 270)
        Me.L_O_D_Delivery_Time.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_O_D_Delivery_Time.Name = "L_O_D_Delivery_Time"
        Me.L_O_D_Delivery_Time.Size = New System.Drawing.Size(286, 34)
        Me.L_O_D_Delivery_Time.TabIndex = 1966
        Me.L_O_D_Delivery_Time.Text = "Delivery Date Time"
        Me.L_O_D_Delivery_Time.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Gotham Bold", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(15, 66)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(99, 34)
        Me.Label8.TabIndex = 1965
        Me.Label8.Text = "Notes"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_O_D_Notes
        '
        Me.T_O_D_Notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.T_O_D_Notes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.T_O_D_Notes.Location = New System.Drawing.Point(231, 66)
        Me.T_O_D_Notes.Margin = New System.Windows.Forms.Padding(4)
        Me.T_O_D_Notes.Multiline = True
        Me.T_O_D_Notes.Name = "T_O_D_Notes"
        Me.T_O_D_Notes.Size = New System.Drawing.Size(539, 114)
        Me.T_O_D_Notes.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Gotham Bold", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(13, 16)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(193, 34)
        Me.Label6.TabIndex = 1963
        Me.Label6.Text = "Delivered To"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_O_D_Delivered_To
        '
        Me.T_O_D_Delivered_To.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.T_O_D_Delivered_To.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.T_O_D_Delivered_To.Location = New System.Drawing.Point(231, 14)
        Me.T_O_D_Delivered_To.Margin = New System.Windows.Forms.Padding(4)
        Me.T_O_D_Delivered_To.Name = "T_O_D_Delivered_To"
        Me.T_O_D_Delivered_To.Size = New System.Drawing.Size(539, 37)
        Me.T_O_D_Delivered_To.TabIndex = 5
        '
        'L_O_Delivery_Status
        '
        Me.L_O_Delivery_Status.AutoSize = True
        Me.L_O_Delivery_Status.Font = New System.Drawing.Font("Gotham Bold", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_O_Delivery_Status.ForeColor = System.Drawing.Color.Black
        Me.L_O_Delivery_Status.Location = New System.Drawing.Point(15, 159)
        Me.L_O_Delivery_Status.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_O_Delivery_Status.Name = "L_O_Delivery_Status"
        Me.L_O_Delivery_Status.Size = New System.Drawing.Size(230, 34)
        Me.L_O_Delivery_Status.TabIndex = 1959
        Me.L_O_Delivery_Status.Text = "Delivery Status"
        Me.L_O_Delivery_Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L_O_Delivery_Status.Visible = False
        '
        'L_O_Total
        '
        Me.L_O_Total.AutoSize = True
        Me.L_O_Total.Font = New System.Drawing.Font("Gotham Bold", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_O_Total.ForeColor = System.Drawing.Color.Black
        Me.L_O_Total.Location = New System.Drawing.Point(677, 14)
        Me.L_O_Total.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_O_Total.Name = "L_O_Total"
        Me.L_O_Total.Size = New System.Drawing.Size(86, 34)
        Me.L_O_Total.TabIndex = 1958
        Me.L_O_Total.Text = "Total"
        Me.L_O_Total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L_O_Total.Visible = False
        '
        'L_O_Type
        '
        Me.L_O_Type.AutoSize = True
        Me.L_O_Type.Font = New System.Drawing.Font("Gotham Bold", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_O_Type.ForeColor = System.Drawing.Color.Black
        Me.L_O_Type.Location = New System.Drawing.Point(15, 113)
        Me.L_O_Type.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_O_Type.Name = "L_O_Type"
        Me.L_O_Type.Size = New System.Drawing.Size(85, 34)
        Me.L_O_Type.TabIndex = 1957
        Me.L_O_Type.Text = "Type"
        Me.L_O_Type.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L_O_Type.Visible = False
        '
        'L_O_Balance
        '
        Me.L_O_Balance.AutoSize = True
        Me.L_O_Balance.Font = New System.Drawing.Font("Gotham Bold", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_O_Balance.ForeColor = System.Drawing.Color.Black
        Me.L_O_Balance.Location = New System.Drawing.Point(677, 68)
        Me.L_O_Balance.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_O_Balance.Name = "L_O_Balance"
        Me.L_O_Balance.Size = New System.Drawing.Size(127, 34)
        Me.L_O_Balance.TabIndex = 1956
        Me.L_O_Balance.Text = "Balance"
        Me.L_O_Balance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L_O_Balance.Visible = False
        '
        'L_O_Status
        '
        Me.L_O_Status.AutoSize = True
        Me.L_O_Status.Font = New System.Drawing.Font("Gotham Bold", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_O_Status.ForeColor = System.Drawing.Color.Black
        Me.L_O_Status.Location = New System.Drawing.Point(677, 124)
        Me.L_O_Status.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_O_Status.Name = "L_O_Status"
        Me.L_O_Status.Size = New System.Drawing.Size(105, 34)
        Me.L_O_Status.TabIndex = 1955
        Me.L_O_Status.Text = "Status"
        Me.L_O_Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L_O_Status.Visible = False
        '
        'L_O_Client
        '
        Me.L_O_Client.AutoSize = True
        Me.L_O_Client.Font = New System.Drawing.Font("Gotham Bold", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_O_Client.ForeColor = System.Drawing.Color.Black
        Me.L_O_Client.Location = New System.Drawing.Point(13, 68)
        Me.L_O_Client.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.L_O_Client.Name = "L_O_Client"
        Me.L_O_Client.Size = New System.Drawing.Size(189, 34)
        Me.L_O_Client.TabIndex = 1954
        Me.L_O_Client.Text = "Client Name"
        Me.L_O_Client.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L_O_Client.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Gotham Bold", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(13, 14)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(119, 34)
        Me.Label13.TabIndex = 1944
        Me.Label13.Text = "Order#"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_O_Number
        '
        Me.T_O_Number.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.T_O_Number.ForeColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.T_O_Number.Location = New System.Drawing.Point(160, 14)
        Me.T_O_Number.Margin = New System.Windows.Forms.Padding(4)
        Me.T_O_Number.Name = "T_O_Number"
        Me.T_O_Number.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.T_O_Number.Size = New System.Drawing.Size(337, 37)
        Me.T_O_Number.TabIndex = 1942
        '
        'B_Money_Transfer
        '
        Me.B_Money_Transfer.BackColor = System.Drawing.Color.Gray
        Me.B_Money_Transfer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.B_Money_Transfer.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.B_Money_Transfer.FlatAppearance.BorderSize = 0
        Me.B_Money_Transfer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.B_Money_Transfer.Font = New System.Drawing.Font("Arial", 10.2!)
        Me.B_Money_Transfer.ForeColor = System.Drawing.Color.White
        Me.B_Money_Transfer.Location = New System.Drawing.Point(405, 459)
        Me.B_Money_Transfer.Margin = New System.Windows.Forms.Padding(4)
        Me.B_Money_Transfer.Name = "B_Money_Transfer"
        Me.B_Money_Transfer.Size = New System.Drawing.Size(298, 59)
        Me.B_Money_Transfer.TabIndex = 2029
        Me.B_Money_Transfer.Text = "MONEY TRANSFER"
        Me.B_Money_Transfer.UseVisualStyleBackColor = False
        '
        'BP_Dashboard
        '
        Me.BP_Dashboard.BackgroundImage = CType(resources.GetObject("BP_Dashboard.BackgroundImage"), System.Drawing.Image)
        Me.BP_Dashboard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BP_Dashboard.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.BP_Dashboard.FlatAppearance.BorderSize = 0
        Me.BP_Dashboard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BP_Dashboard.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BP_Dashboard.ForeColor = System.Drawing.Color.White
        Me.BP_Dashboard.Location = New System.Drawing.Point(299, 84)
        Me.BP_Dashboard.Margin = New System.Windows.Forms.Padding(4)
        Me.BP_Dashboard.Name = "BP_Dashboard"
        Me.BP_Dashboard.Size = New System.Drawing.Size(46, 47)
        Me.BP_Dashboard.TabIndex = 2040
        Me.BP_Dashboard.UseVisualStyleBackColor = True
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockWindowTabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BB_TakeAway, Me.BB_New_Delivery, Me.BB_Open_Delivery, Me.BB_Tables, Me.BB_Open_Tables, Me.BB_Order_Payment, Me.BB_Exit, Me.BarSubItem1, Me.barButtonItem1, Me.BarSubItem2, Me.BarLargeButtonItem1, Me.BB_Client_RV, Me.BB_Account_PV, Me.BB_RV, Me.BB_PV})
        Me.BarManager1.MaxItemId = 15
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Margin = New System.Windows.Forms.Padding(4)
        Me.barDockControlTop.Size = New System.Drawing.Size(1998, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 1034)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Margin = New System.Windows.Forms.Padding(4)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1998, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Margin = New System.Windows.Forms.Padding(4)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 1034)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1998, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Margin = New System.Windows.Forms.Padding(4)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 1034)
        '
        'BB_TakeAway
        '
        Me.BB_TakeAway.Border = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.BB_TakeAway.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.BB_TakeAway.Caption = "TakeAway"
        Me.BB_TakeAway.Id = 0
        Me.BB_TakeAway.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.BB_TakeAway.ImageOptions.Image = CType(resources.GetObject("BB_TakeAway.ImageOptions.Image"), System.Drawing.Image)
        Me.BB_TakeAway.ItemAppearance.Hovered.BackColor = System.Drawing.Color.Gray
        Me.BB_TakeAway.ItemAppearance.Hovered.Options.UseBackColor = True
        Me.BB_TakeAway.Name = "BB_TakeAway"
        Me.BB_TakeAway.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BB_New_Delivery
        '
        Me.BB_New_Delivery.Caption = "New Delivery Order"
        Me.BB_New_Delivery.Id = 1
        Me.BB_New_Delivery.ImageOptions.Image = CType(resources.GetObject("BB_New_Delivery.ImageOptions.Image"), System.Drawing.Image)
        Me.BB_New_Delivery.Name = "BB_New_Delivery"
        '
        'BB_Open_Delivery
        '
        Me.BB_Open_Delivery.Caption = "Open Delivery Order"
        Me.BB_Open_Delivery.Id = 2
        Me.BB_Open_Delivery.ImageOptions.Image = CType(resources.GetObject("BB_Open_Delivery.ImageOptions.Image"), System.Drawing.Image)
        Me.BB_Open_Delivery.Name = "BB_Open_Delivery"
        '
        'BB_Tables
        '
        Me.BB_Tables.Caption = "Table"
        Me.BB_Tables.Id = 3
        Me.BB_Tables.ImageOptions.Image = CType(resources.GetObject("BB_Tables.ImageOptions.Image"), System.Drawing.Image)
        Me.BB_Tables.Name = "BB_Tables"
        '
        'BB_Open_Tables
        '
        Me.BB_Open_Tables.Caption = "Open Tables"
        Me.BB_Open_Tables.Id = 4
        Me.BB_Open_Tables.ImageOptions.Image = CType(resources.GetObject("BB_Open_Tables.ImageOptions.Image"), System.Drawing.Image)
        Me.BB_Open_Tables.Name = "BB_Open_Tables"
        '
        'BB_Order_Payment
        '
        Me.BB_Order_Payment.Caption = "Order Payment"
        Me.BB_Order_Payment.Id = 5
        Me.BB_Order_Payment.ImageOptions.Image = CType(resources.GetObject("BB_Order_Payment.ImageOptions.Image"), System.Drawing.Image)
        Me.BB_Order_Payment.Name = "BB_Order_Payment"
        '
        'BB_Exit
        '
        Me.BB_Exit.Caption = "Exit"
        Me.BB_Exit.Id = 6
        Me.BB_Exit.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.BB_Exit.ImageOptions.Image = CType(resources.GetObject("BB_Exit.ImageOptions.Image"), System.Drawing.Image)
        Me.BB_Exit.ItemClickFireMode = DevExpress.XtraBars.BarItemEventFireMode.Immediate
        Me.BB_Exit.Name = "BB_Exit"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Cash"
        Me.BarSubItem1.Id = 7
        Me.BarSubItem1.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.BarSubItem1.ImageOptions.Image = CType(resources.GetObject("BarSubItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BB_Client_RV), New DevExpress.XtraBars.LinkPersistInfo(Me.BB_Account_PV)})
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'BB_Client_RV
        '
        Me.BB_Client_RV.Caption = "Client Receipt Voucher"
        Me.BB_Client_RV.Id = 11
        Me.BB_Client_RV.ImageOptions.Image = CType(resources.GetObject("BB_Client_RV.ImageOptions.Image"), System.Drawing.Image)
        Me.BB_Client_RV.Name = "BB_Client_RV"
        '
        'BB_Account_PV
        '
        Me.BB_Account_PV.Caption = "Account Payment Voucher"
        Me.BB_Account_PV.Id = 12
        Me.BB_Account_PV.ImageOptions.Image = CType(resources.GetObject("BB_Account_PV.ImageOptions.Image"), System.Drawing.Image)
        Me.BB_Account_PV.Name = "BB_Account_PV"
        '
        'barButtonItem1
        '
        Me.barButtonItem1.Caption = "barButtonItem1"
        Me.barButtonItem1.Id = 8
        Me.barButtonItem1.Name = "barButtonItem1"
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Clients"
        Me.BarSubItem2.Id = 9
        Me.BarSubItem2.Name = "BarSubItem2"
        '
        'BarLargeButtonItem1
        '
        Me.BarLargeButtonItem1.Caption = "CLient Receipt Voucher"
        Me.BarLargeButtonItem1.Id = 10
        Me.BarLargeButtonItem1.Name = "BarLargeButtonItem1"
        '
        'BB_RV
        '
        Me.BB_RV.Caption = "Client Receit Voucher"
        Me.BB_RV.Id = 13
        Me.BB_RV.ImageOptions.Image = CType(resources.GetObject("BB_RV.ImageOptions.Image"), System.Drawing.Image)
        Me.BB_RV.Name = "BB_RV"
        '
        'BB_PV
        '
        Me.BB_PV.Caption = "Account Payment Voucher"
        Me.BB_PV.Id = 14
        Me.BB_PV.ImageOptions.Image = CType(resources.GetObject("BB_PV.ImageOptions.Image"), System.Drawing.Image)
        Me.BB_PV.Name = "BB_PV"
        '
        'RadialMenu1
        '
        Me.RadialMenu1.BackColor = System.Drawing.Color.LightGray
        Me.RadialMenu1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.RadialMenu1.InnerRadius = 100
        Me.RadialMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BB_TakeAway), New DevExpress.XtraBars.LinkPersistInfo(Me.BB_New_Delivery), New DevExpress.XtraBars.LinkPersistInfo(Me.BB_Open_Delivery), New DevExpress.XtraBars.LinkPersistInfo(Me.BB_Tables), New DevExpress.XtraBars.LinkPersistInfo(Me.BB_Open_Tables), New DevExpress.XtraBars.LinkPersistInfo(Me.BB_Order_Payment), New DevExpress.XtraBars.LinkPersistInfo(Me.BB_Exit)})
        Me.RadialMenu1.Manager = Me.BarManager1
        Me.RadialMenu1.MenuColor = System.Drawing.Color.Gray
        Me.RadialMenu1.MenuRadius = 200
        Me.RadialMenu1.Name = "RadialMenu1"
        Me.RadialMenu1.SubMenuHoverColor = System.Drawing.Color.DarkGray
        '
        'DG_Therapist_Summary
        '
        Me.DG_Therapist_Summary.AllowUserToAddRows = False
        Me.DG_Therapist_Summary.BackgroundColor = System.Drawing.Color.White
        Me.DG_Therapist_Summary.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DG_Therapist_Summary.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!)
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_Therapist_Summary.DefaultCellStyle = DataGridViewCellStyle20
        Me.DG_Therapist_Summary.Location = New System.Drawing.Point(1020, 236)
        Me.DG_Therapist_Summary.Margin = New System.Windows.Forms.Padding(4)
        Me.DG_Therapist_Summary.Name = "DG_Therapist_Summary"
        Me.DG_Therapist_Summary.RowHeadersVisible = False
        Me.DG_Therapist_Summary.RowHeadersWidth = 51
        Me.DG_Therapist_Summary.RowTemplate.Height = 40
        Me.DG_Therapist_Summary.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_Therapist_Summary.Size = New System.Drawing.Size(468, 473)
        Me.DG_Therapist_Summary.TabIndex = 2056
        '
        'CB_Template
        '
        Me.CB_Template.BackColor = System.Drawing.Color.White
        Me.CB_Template.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Template.ForeColor = System.Drawing.Color.Black
        Me.CB_Template.FormattingEnabled = True
        Me.CB_Template.Location = New System.Drawing.Point(192, 53)
        Me.CB_Template.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Template.Name = "CB_Template"
        Me.CB_Template.Size = New System.Drawing.Size(217, 27)
        Me.CB_Template.TabIndex = 18819
        '
        'L_My_Dashboard
        '
        Me.L_My_Dashboard.BackColor = System.Drawing.Color.Transparent
        Me.L_My_Dashboard.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_My_Dashboard.ForeColor = System.Drawing.Color.Black
        Me.L_My_Dashboard.Location = New System.Drawing.Point(471, 86)
        Me.L_My_Dashboard.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.L_My_Dashboard.Name = "L_My_Dashboard"
        Me.L_My_Dashboard.Size = New System.Drawing.Size(105, 37)
        Me.L_My_Dashboard.TabIndex = 18824
        Me.L_My_Dashboard.Text = "My Dashboard"
        Me.L_My_Dashboard.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L_My_Dashboard.Visible = False
        '
        'L_Refresh
        '
        Me.L_Refresh.BackColor = System.Drawing.Color.Transparent
        Me.L_Refresh.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Refresh.ForeColor = System.Drawing.Color.Black
        Me.L_Refresh.Location = New System.Drawing.Point(396, 96)
        Me.L_Refresh.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.L_Refresh.Name = "L_Refresh"
        Me.L_Refresh.Size = New System.Drawing.Size(68, 22)
        Me.L_Refresh.TabIndex = 18825
        Me.L_Refresh.Text = "Refresh"
        Me.L_Refresh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L_Refresh.Visible = False
        '
        'Frm_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1924, 1055)
        Me.Controls.Add(Me.L_Refresh)
        Me.Controls.Add(Me.L_My_Dashboard)
        Me.Controls.Add(Me.DG_Therapist_Summary)
        Me.Controls.Add(Me.P_Appt)
        Me.Controls.Add(Me.BP_Refresh)
        Me.Controls.Add(Me.CB_Template)
        Me.Controls.Add(Me.P_Main_Image)
        Me.Controls.Add(Me.BP_Dashboard)
        Me.Controls.Add(Me.B_Money_Transfer)
        Me.Controls.Add(Me.P_Order)
        Me.Controls.Add(Me.P_Main)
        Me.Controls.Add(Me.B_Send_SMS)
        Me.Controls.Add(Me.B_SMS_REPORT)
        Me.Controls.Add(Me.L_Backup)
        Me.Controls.Add(Me.P_Orders)
        Me.Controls.Add(Me.PB_DRASATEC)
        Me.Controls.Add(Me.T_Buffer)
        Me.Controls.Add(Me.T_Date_Time)
        Me.Controls.Add(Me.T_Name)
        Me.Controls.Add(Me.T_NUM)
        Me.Controls.Add(Me.T_CLOCK)
        Me.Controls.Add(Me.T_Clock_Temp)
        Me.Controls.Add(Me.T_Employee)
        Me.Controls.Add(Me.DG_Temp1)
        Me.Controls.Add(Me.T_Shift_ID)
        Me.Controls.Add(Me.T_Operation_Day_Order_ID)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.T_Operation_Day)
        Me.Controls.Add(Me.DG_Temp)
        Me.Controls.Add(Me.T_Rate_usd)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Frm_Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BeautySoft by DRASATEC Development"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DG_Temp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Temp1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_DRASATEC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_Orders.ResumeLayout(False)
        Me.P_Orders.PerformLayout()
        Me.P_Appt.ResumeLayout(False)
        Me.P_Appt.PerformLayout()
        CType(Me.P_Main_Image, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P_Main.ResumeLayout(False)
        Me.P7.ResumeLayout(False)
        Me.P6.ResumeLayout(False)
        Me.P_Price.ResumeLayout(False)
        Me.P_Price.PerformLayout()
        Me.P5.ResumeLayout(False)
        Me.P4.ResumeLayout(False)
        Me.P2.ResumeLayout(False)
        Me.P3.ResumeLayout(False)
        Me.P1.ResumeLayout(False)
        Me.P_Order.ResumeLayout(False)
        Me.P_Order.PerformLayout()
        Me.P_O_Delivery.ResumeLayout(False)
        Me.P_O_Delivery.PerformLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadialMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_Therapist_Summary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
