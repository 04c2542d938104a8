-- POS local database: the schema as the program expects it once every hot fix (Frm_LOGO Execute_HF_1..70) has run.
-- Run on a fresh, empty database (SQL Server, or the stand-in in stubs/SqlServer with --script POS src/Database/POS.sql).
-- Statements are separated by lines holding only GO.
-- Contents: tables (base tables in their final state, the tables the hot fixes create, and the columns they add),
-- the procedures and function of hot fix 40 in their final form, the two procedures the TableAdapters call
-- (GetAppByRoomID_New, SearchClients_New), and the rows a fresh shop holds (see the seed section).
-- No licence rows: License stays empty, so the licence check stays in force.

CREATE TABLE [dbo].[Adjustments](
    [Warehouse] [nvarchar](50) NULL,
    [A_ID] [numeric](18, 0) NULL,
    [entry_date] [datetime] NULL,
    [Adjustment_Type] [nvarchar](50) NULL,
    [Debit] [numeric](18, 2) NULL,
    [Credit] [numeric](18, 2) NULL,
    [Reason] [nvarchar](60) NULL,
    [ref] [nvarchar](50) NULL,
    [Ref_Id] [numeric](18, 0) NULL,
    [Last_Modified] [datetime] NULL,
    [Employee] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Appointment](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [A_ID] [numeric](18, 0) NULL,
    [Entry_Date] [datetime] NULL,
    [CheckIn_Date] [datetime] NULL,
    [CheckOut_Date] [datetime] NULL,
    [App_Time_Range] [numeric](18, 0) NULL,
    [Time_Range] [nvarchar](50) NULL,
    [App_Date] [datetime] NULL,
    [C_ID] [numeric](18, 0) NULL,
    [Col_ID] [nvarchar](50) NULL,
    [Name] [nvarchar](50) NULL,
    [Room_ID] [numeric](18, 0) NULL,
    [Room] [nvarchar](50) NULL,
    [Remarks] [nvarchar](250) NULL,
    [General3] [nvarchar](50) NULL,
    [General2] [nvarchar](50) NULL,
    [General1] [nvarchar](50) NULL,
    [Requested_Therapist] [nvarchar](50) NULL,
    [Complimentary] [nvarchar](50) NULL,
    [Checked_Out] [nvarchar](50) NULL,
    [Checked_In] [nvarchar](50) NULL,
    [Confirmed] [nvarchar](50) NULL,
    [Units] [numeric](18, 0) NULL,
    [delete_flag] [nchar](10) NULL,
    [delete_user] [nvarchar](50) NULL,
    [delete_date] [datetime] NULL,
    [Delete_Note] [nvarchar](250) NULL,
    [last_modified] [datetime] NULL,
    [Modified_By] [nvarchar](50) NULL,
    [Therapist_Id] [numeric](18, 0) NULL,
    [Cancel_Flag] [nchar](10) NULL,
    [Cancel_Reason] [nvarchar](50) NULL,
    [locker] [nvarchar](255) NULL,
    [Cash] [nvarchar](10) NULL,
    [Visa] [nvarchar](10) NULL,
    [Discount] [nvarchar](10) NULL,
    [Therapist_ID2] [numeric](18, 0) NULL,
    [Col_ID2] [numeric](18, 0) NULL,
    [C_ID2] [numeric](18, 0) NULL,
    [StatusId] [int] NULL,
    [TypeId] [int] NULL,
    [PaymentTypeId] [int] NULL
)
GO

CREATE TABLE [dbo].[Appointment_Details](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [A_ID] [numeric](18, 0) NULL,
    [App_Date] [datetime] NULL,
    [Service_Id] [numeric](18, 0) NULL,
    [Room_ID] [numeric](18, 0) NULL,
    [Therapist_ID] [numeric](18, 0) NULL,
    [C_ID] [numeric](18, 0) NULL,
    [delete_flag] [nchar](10) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Item] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[appointment_loader](
    [id] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [A_ID1] [numeric](18, 0) NULL,
    [A_ID10] [numeric](18, 0) NULL,
    [A_ID11] [numeric](18, 0) NULL,
    [A_ID12] [numeric](18, 0) NULL,
    [A_ID13] [numeric](18, 0) NULL,
    [A_ID14] [numeric](18, 0) NULL,
    [A_ID15] [numeric](18, 0) NULL,
    [A_ID16] [numeric](18, 0) NULL,
    [A_ID17] [numeric](18, 0) NULL,
    [A_ID18] [numeric](18, 0) NULL,
    [A_ID19] [numeric](18, 0) NULL,
    [A_ID2] [numeric](18, 0) NULL,
    [A_ID20] [numeric](18, 0) NULL,
    [A_ID3] [numeric](18, 0) NULL,
    [A_ID4] [numeric](18, 0) NULL,
    [A_ID5] [numeric](18, 0) NULL,
    [A_ID6] [numeric](18, 0) NULL,
    [A_ID7] [numeric](18, 0) NULL,
    [A_ID8] [numeric](18, 0) NULL,
    [A_ID9] [numeric](18, 0) NULL,
    [App_Time_Range] [nvarchar](50) NULL,
    [archive] [nchar](10) NULL,
    [Color1] [nvarchar](50) NULL,
    [Color10] [nvarchar](50) NULL,
    [Color11] [nvarchar](50) NULL,
    [Color12] [nvarchar](50) NULL,
    [Color13] [nvarchar](50) NULL,
    [Color14] [nvarchar](50) NULL,
    [Color15] [nvarchar](50) NULL,
    [Color16] [nvarchar](50) NULL,
    [Color17] [nvarchar](50) NULL,
    [Color18] [nvarchar](50) NULL,
    [Color19] [nvarchar](50) NULL,
    [Color2] [nvarchar](50) NULL,
    [Color20] [nvarchar](50) NULL,
    [Color3] [nvarchar](50) NULL,
    [Color4] [nvarchar](50) NULL,
    [Color5] [nvarchar](50) NULL,
    [Color6] [nvarchar](50) NULL,
    [Color7] [nvarchar](50) NULL,
    [Color8] [nvarchar](50) NULL,
    [Color9] [nvarchar](50) NULL,
    [Doc1] [nvarchar](max) NULL,
    [Doc10] [nvarchar](max) NULL,
    [Doc11] [nvarchar](max) NULL,
    [Doc12] [nvarchar](max) NULL,
    [Doc13] [nvarchar](max) NULL,
    [Doc14] [nvarchar](max) NULL,
    [Doc15] [nvarchar](max) NULL,
    [Doc16] [nvarchar](max) NULL,
    [Doc17] [nvarchar](max) NULL,
    [Doc18] [nvarchar](max) NULL,
    [Doc19] [nvarchar](max) NULL,
    [Doc2] [nvarchar](max) NULL,
    [Doc20] [nvarchar](max) NULL,
    [Doc3] [nvarchar](max) NULL,
    [Doc4] [nvarchar](max) NULL,
    [Doc5] [nvarchar](max) NULL,
    [Doc6] [nvarchar](max) NULL,
    [Doc7] [nvarchar](max) NULL,
    [Doc8] [nvarchar](max) NULL,
    [Doc9] [nvarchar](max) NULL,
    [Entry_date] [datetime] NULL,
    [ID1] [numeric](18, 0) NULL,
    [ID10] [numeric](18, 0) NULL,
    [ID11] [numeric](18, 0) NULL,
    [ID12] [numeric](18, 0) NULL,
    [ID13] [numeric](18, 0) NULL,
    [ID14] [numeric](18, 0) NULL,
    [ID15] [numeric](18, 0) NULL,
    [ID16] [numeric](18, 0) NULL,
    [ID17] [numeric](18, 0) NULL,
    [ID18] [numeric](18, 0) NULL,
    [ID19] [numeric](18, 0) NULL,
    [ID2] [numeric](18, 0) NULL,
    [ID20] [numeric](18, 0) NULL,
    [ID3] [numeric](18, 0) NULL,
    [ID4] [numeric](18, 0) NULL,
    [ID5] [numeric](18, 0) NULL,
    [ID6] [numeric](18, 0) NULL,
    [ID7] [numeric](18, 0) NULL,
    [ID8] [numeric](18, 0) NULL,
    [ID9] [numeric](18, 0) NULL,
    [TIME] [datetime] NULL
)
GO

CREATE TABLE [dbo].[Appointment_Status_Map](
    [StatusID] [int] IDENTITY(1,1) NOT NULL,
    [Status] [nvarchar](50) NOT NULL,
    [ForeColor] [nvarchar](50) NOT NULL,
    [BackColor] [nvarchar](50) NOT NULL,
    [Group_By] [int] NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL,
    CONSTRAINT [PK_Appointment_Status_Map] PRIMARY KEY CLUSTERED ([StatusID] ASC)
)
GO

CREATE TABLE [dbo].[Appointment_Therapist_Schedule](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Therapist_ID] [numeric](18, 0) NULL,
    [Start_Time] [nvarchar](50) NULL,
    [ST_ID] [numeric](18, 0) NULL,
    [End_Time] [nvarchar](50) NULL,
    [ET_ID] [numeric](18, 0) NULL,
    [App_Date] [datetime] NULL,
    [Day_Off] [numeric](18, 0) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Start_Date_Time] [datetime] NULL,
    [End_Date_Time] [datetime] NULL
)
GO

CREATE TABLE [dbo].[Attendance_Log](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [U_ID] [numeric](18, 0) NULL,
    [Entry_Date] [datetime] NULL,
    [Check_In_Date] [datetime] NULL,
    [Check_Out_Date] [datetime] NULL,
    [Tenant] [nvarchar](50) NULL,
    [Status] [nvarchar](50) NULL,
    [Modified_By] [nvarchar](50) NULL,
    [O_ID] [numeric](18, 0) NULL,
    [Operation_Day] [datetime] NULL
)
GO

CREATE TABLE [dbo].[Auto_Restart](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Entry_Date] [datetime] NULL,
    [User_Name] [nvarchar](50) NULL,
    [Password] [nvarchar](50) NULL,
    [Restarted] [nchar](10) NULL,
    [Restart_Date] [datetime] NULL
)
GO

CREATE TABLE [dbo].[Bank_History](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [S_ID] [numeric](18, 0) NULL,
    [A_ID] [numeric](18, 0) NULL,
    [Entry_Date] [datetime] NULL,
    [Debit] [numeric](18, 2) NULL,
    [Credit] [numeric](18, 2) NULL,
    [Balance_Before] [numeric](18, 2) NULL,
    [Balance_After] [numeric](18, 2) NULL,
    [Reference] [nvarchar](50) NULL,
    [R_ID] [nvarchar](50) NULL,
    [Notes] [nvarchar](50) NULL,
    [modified_By] [nvarchar](50) NULL,
    [Remarks] [nvarchar](500) NULL,
    [Warehouse] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Barcode_Prefix](
    [Prefix] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Bulk_SMS_Details](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Bulk_ID] [numeric](18, 0) NULL,
    [Trasaction_Date] [datetime] NULL,
    [Sender_ID] [nvarchar](50) NULL,
    [Mobile_Number] [nvarchar](max) NULL,
    [SMS_Body] [nvarchar](300) NULL,
    [Response_Code] [nvarchar](max) NULL,
    [Status] [nvarchar](50) NULL,
    [Delivery_Status] [nvarchar](250) NULL
)
GO

CREATE TABLE [dbo].[Bulk_SMS_Failure](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Body] [nvarchar](max) NULL,
    [Bulk_ID] [numeric](18, 0) NULL,
    [Entry_Date] [datetime] NULL,
    [Mobile] [nvarchar](150) NULL,
    [Mobile_Number] [nvarchar](max) NULL,
    [Reprocess_By] [nvarchar](50) NULL,
    [Reprocess_Date] [datetime] NULL,
    [Sender_ID] [nvarchar](50) NULL,
    [Status] [nvarchar](50) NULL,
    [Reminder_ID] [numeric](18, 0) NULL
)
GO

CREATE TABLE [dbo].[Bundle_Details](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Bundle_ID] [numeric](18, 0) NULL,
    [Service_ID] [numeric](18, 0) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Entry_Date] [datetime] NULL,
    [Modified_By] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Client_Consultations](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [C_ID] [numeric](18, 0) NULL,
    [Delete_Flag] [char](10) NULL,
    [Modified_By] [nvarchar](50) NULL,
    [Consultation_Date] [datetime] NULL,
    [Last_Modified] [datetime] NULL,
    [Prefix] [char](10) NULL,
    [Ref] [numeric](18, 0) NULL,
    [Reference_Number] [nvarchar](50) NULL,
    [Consultant_Name] [nvarchar](50) NULL,
    [Treatment] [nvarchar](50) NULL,
    [Session_Required] [nvarchar](50) NULL,
    [Hair_Condition] [nvarchar](50) NULL,
    [Comments] [nvarchar](500) NULL,
    [File_Name1] [nvarchar](500) NULL,
    [File_Name2] [nvarchar](500) NULL,
    [File_Name3] [nvarchar](500) NULL,
    [File_Name4] [nvarchar](500) NULL,
    [Directory1] [nvarchar](500) NULL,
    [Directory2] [nvarchar](500) NULL,
    [Directory3] [nvarchar](500) NULL,
    [Directory4] [nvarchar](500) NULL,
    [Hair_Replacement] [nvarchar](50) NULL,
    [Sessions_Required2] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Client_PV_Details](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Receipt_Number] [numeric](18, 0) NULL,
    [Value_Date] [datetime] NULL,
    [Entry_Date] [datetime] NULL,
    [Amount_LBP] [numeric](18, 0) NULL,
    [Amount_USD] [numeric](18, 2) NULL,
    [Currency_Rate] [numeric](18, 2) NULL,
    [Payment_Type] [nvarchar](50) NULL,
    [Credit_Card_Type] [nvarchar](50) NULL,
    [Bank_Number] [nvarchar](50) NULL,
    [Bank] [nvarchar](50) NULL,
    [Cash_Date] [datetime] NULL,
    [C_ID] [numeric](18, 0) NULL,
    [Operation_Day] [datetime] NULL,
    [Operation_Day_Order_ID] [numeric](18, 0) NULL,
    [Shift_ID] [numeric](18, 0) NULL,
    [Operator] [nvarchar](50) NULL,
    [Name] [nvarchar](50) NULL,
    [E_ID] [numeric](18, 0) NULL,
    [Cancel_Flag] [char](10) NULL,
    [Warehouse] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Client_Sessions](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [C_ID] [numeric](18, 0) NULL,
    [Entry_Date] [datetime] NULL,
    [Operation_Day] [datetime] NULL,
    [Employee] [nvarchar](50) NULL,
    [Accumulated_Sessions] [numeric](18, 0) NULL,
    [Remarks] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Client_Statement](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Warehouse] [nvarchar](50) NULL,
    [Entry_date] [datetime] NULL,
    [Debit] [numeric](18, 2) NULL,
    [Credit] [numeric](18, 2) NULL,
    [balance_before] [numeric](18, 2) NULL,
    [balance_after] [numeric](18, 2) NULL,
    [Reference] [nvarchar](50) NULL,
    [C_ID] [numeric](18, 0) NULL,
    [R_ID] [nvarchar](50) NULL,
    [Priority] [int] NULL,
    [Negative_Balance_Flag] [nchar](10) NULL,
    [Remarks] [nvarchar](250) NULL
)
GO

CREATE TABLE [dbo].[Client_White_List](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [C_ID] [numeric](18, 0) NULL,
    [Delete_Flag] [char](10) NULL,
    [Modified_By] [nvarchar](50) NULL,
    [Last_Modified] [datetime] NULL
)
GO

CREATE TABLE [dbo].[Clients](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Name] [nvarchar](50) NULL,
    [Account_Balance] [numeric](18, 2) NULL,
    [Account_Balance_Room] [numeric](18, 0) NULL,
    [Mobile] [nvarchar](50) NULL,
    [Mobile2] [nvarchar](50) NULL,
    [Email] [nvarchar](50) NULL,
    [address] [nvarchar](200) NULL,
    [Remarks] [nvarchar](250) NULL,
    [Active_Date] [datetime] NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Delete_Date] [datetime] NULL,
    [DOB] [datetime] NULL,
    [Fidelity_Discount] [nvarchar](50) NULL,
    [Code] [nvarchar](500) NULL,
    [Groups] [nvarchar](50) NULL,
    [Club_Member] [varchar](8) NULL,
    [Room] [nvarchar](50) NULL,
    [nationality] [nvarchar](50) NULL,
    [MOF] [nvarchar](255) NULL,
    [bday_flag] [char](10) NULL,
    [bday_date] [datetime] NULL,
    [tenant] [nvarchar](50) NULL,
    [Thumbimp] [varbinary](max) NULL,
    [Sessions] [numeric](18, 0) NULL,
    [Last_Transaction_Date] [datetime] NULL,
    [Arabic_Name] [nvarchar](50) NULL,
    [Province_ID] [numeric](18, 0) NULL,
    [Building_Id] [numeric](18, 0) NULL,
    [Floor] [nvarchar](50) NULL,
    [Box] [nvarchar](50) NULL,
    [Client_Number] [nvarchar](50) NULL,
    [Collector_ID] [numeric](18, 0) NULL,
    [Remarks1] [nvarchar](50) NULL,
    [Remarks2] [nvarchar](50) NULL,
    [Remarks3] [nvarchar](50) NULL,
    [On_Hold] [char](10) NULL,
    [Skip_Print] [char](10) NULL,
    [Generator_Option_Flag] [char](10) NULL,
    [Generator_ID] [numeric](18, 0) NULL,
    [Generator_Price] [numeric](18, 2) NULL,
    [Motor_ID] [numeric](18, 0) NULL,
    [Fixed_Price] [char](10) NULL,
    [Counter_Flag] [char](10) NULL,
    [Counter_Balance] [numeric](18, 0) NULL,
    [Internet_Option_Flag] [char](10) NULL,
    [Internet_ID] [numeric](18, 0) NULL,
    [Satellite_Option_Flag] [char](10) NULL,
    [Satellite_ID] [numeric](18, 0) NULL,
    [Other1_Option_Flag] [char](10) NULL,
    [Other1_ID] [numeric](18, 0) NULL,
    [Other2_Option_Flag] [char](10) NULL,
    [Other2_ID] [numeric](18, 0) NULL,
    [Reset_Date] [datetime] NULL,
    [Warehouse] [nvarchar](50) NULL,
    [Last_Transaction] [datetime] NULL
)
GO

CREATE TABLE [dbo].[Clients_List](
    [id] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Warehouse] [nvarchar](50) NULL,
    [C_ID] [numeric](18, 0) NULL,
    [Name] [nvarchar](50) NULL,
    [Mobile] [nvarchar](50) NULL,
    [Active_Date] [datetime] NULL,
    [remarks] [nvarchar](500) NULL,
    [delete_Flag] [nchar](10) NULL,
    [Bday_Flag] [nchar](10) NULL,
    [Bday_Date] [datetime] NULL,
    [delete_by] [nvarchar](255) NULL,
    [delete_date] [datetime] NULL
)
GO

CREATE TABLE [dbo].[Clients_Medical_Summary](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [C_ID] [numeric](18, 0) NULL,
    [Note1] [nvarchar](250) NULL,
    [Note2] [nvarchar](250) NULL,
    [Note3] [nvarchar](250) NULL,
    [Note4] [nvarchar](250) NULL
)
GO

CREATE TABLE [dbo].[Consignment_Order_Buffer](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Item_ID] [numeric](18, 0) NULL,
    [O_ID] [numeric](18, 0) NULL,
    [O_Date] [datetime] NULL,
    [Description] [nvarchar](200) NULL,
    [Price] [numeric](18, 3) NULL,
    [Qty] [numeric](18, 2) NULL,
    [Total_Price] [numeric](18, 2) NULL,
    [Item_Discount] [numeric](18, 2) NULL,
    [Final_Price] [numeric](18, 2) NULL,
    [Category] [nvarchar](50) NULL,
    [Counter] [nvarchar](50) NULL,
    [Type] [nvarchar](50) NULL,
    [cost_price] [numeric](18, 3) NULL,
    [Therapist_Id] [numeric](18, 0) NULL,
    [Room_Id] [numeric](18, 0) NULL,
    [UOM] [nvarchar](50) NULL,
    [Predefined_Package] [char](10) NULL,
    [Number_Of_Sessions] [numeric](18, 0) NULL
)
GO

CREATE TABLE [dbo].[Consignment_Order_Details](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Status] [nvarchar](50) NULL,
    [Item_ID] [numeric](18, 0) NULL,
    [Description] [nvarchar](200) NULL,
    [Price] [numeric](18, 3) NULL,
    [Qty] [numeric](18, 2) NULL,
    [Qty_R] [numeric](18, 2) NULL,
    [Total_Price] [numeric](18, 2) NULL,
    [Item_Discount] [numeric](18, 2) NULL,
    [Final_Price] [numeric](18, 2) NULL,
    [Category] [nvarchar](50) NULL,
    [O_ID] [numeric](18, 0) NULL,
    [O_Date] [datetime] NULL,
    [Operation_Day] [datetime] NULL,
    [Operation_Day_Order_ID] [numeric](18, 0) NULL,
    [Shift_Id] [numeric](18, 0) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Delete_Date] [datetime] NULL,
    [Type] [nvarchar](50) NULL,
    [cost_price] [numeric](18, 3) NULL,
    [Room_Id] [numeric](18, 0) NULL,
    [Therapist_Id] [numeric](18, 0) NULL,
    [Employee] [nvarchar](50) NULL,
    [Gift_Flag] [char](10) NULL,
    [tenant] [nvarchar](50) NULL,
    [UOM] [nvarchar](50) NULL,
    [Predefined_Package] [char](10) NULL,
    [Modified_By] [nvarchar](50) NULL,
    [Number_Of_Sessions] [numeric](18, 0) NULL
)
GO

CREATE TABLE [dbo].[Consignment_Order_Main](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [O_ID] [numeric](18, 0) NULL,
    [O_Date] [datetime] NULL,
    [O_Status] [nvarchar](50) NULL,
    [Subtotal] [nvarchar](50) NULL,
    [Discount] [nvarchar](50) NULL,
    [Total] [numeric](18, 2) NULL,
    [State_Tax] [numeric](18, 2) NULL,
    [Excise_Tax] [numeric](18, 2) NULL,
    [Additional_Tax] [numeric](18, 2) NULL,
    [Total_After_Tax] [numeric](18, 2) NULL,
    [Operation_Day] [datetime] NULL,
    [Operation_Day_Order_ID] [numeric](18, 0) NULL,
    [Shift_ID] [numeric](18, 0) NULL,
    [I_ID] [numeric](18, 0) NULL,
    [Remarks] [nvarchar](200) NULL,
    [Payment_Flag] [nvarchar](50) NULL,
    [Credit_Flag] [nchar](10) NULL,
    [C_ID] [numeric](18, 0) NULL,
    [Modified_By] [nvarchar](50) NULL,
    [Client_Room] [nvarchar](50) NULL,
    [delete_flag] [nchar](10) NULL,
    [delete_By] [nvarchar](255) NULL,
    [delete_date] [datetime] NULL,
    [Counter] [nvarchar](50) NULL,
    [Prefix] [nvarchar](255) NULL,
    [Col_ID] [numeric](18, 0) NULL,
    [A_ID] [numeric](18, 0) NULL,
    [tenant] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[da_fast_sales](
    [c1] [numeric](18, 2) NULL,
    [c2] [numeric](18, 2) NULL,
    [c3] [numeric](18, 2) NULL,
    [c4] [numeric](18, 2) NULL,
    [c5] [numeric](18, 2) NULL,
    [c6] [numeric](18, 2) NULL,
    [row] [numeric](18, 0) NULL,
    [type] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[DB_Version](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [DB_Version] [nvarchar](50) NULL,
    [Entry_Date] [datetime] NULL,
    [HF_ID] [numeric](18, 0) NULL
)
GO

CREATE TABLE [dbo].[Display](
    [Line1] [nvarchar](50) NULL,
    [Line2] [nvarchar](50) NULL,
    [Line3] [nvarchar](50) NULL,
    [Line4] [nvarchar](50) NULL,
    [line5] [nvarchar](50) NULL,
    [Line6] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[email_library](
    [Email] [nvarchar](50) NULL,
    [Mobile] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Email_Logging](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Email_To] [nvarchar](50) NULL,
    [Subject] [nvarchar](500) NULL,
    [Body] [nvarchar](max) NULL,
    [Entry_Date] [datetime] NULL,
    [Employee] [nvarchar](50) NULL,
    [Status] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Exchange_Rate](
    [EUR_RATE_BUY] [numeric](18, 2) NULL,
    [EUR_RATE_SELL] [numeric](18, 2) NULL,
    [Gold_Ounce] [nvarchar](50) NULL,
    [LBP_RATE_BUY] [numeric](18, 2) NULL,
    [LBP_RATE_SELL] [numeric](18, 2) NULL
)
GO

CREATE TABLE [dbo].[expense_details](
    [E_ID] [numeric](18, 0) NULL
)
GO

CREATE TABLE [dbo].[Expenses](
    [Tenant] [nvarchar](50) NULL,
    [operation_Day] [datetime] NULL,
    [operation_Day_order_ID] [numeric](18, 0) NULL,
    [Shift_Id] [numeric](18, 0) NULL,
    [E_ID] [numeric](18, 0) NULL,
    [Entry_Date] [datetime] NULL,
    [Value_Date] [datetime] NULL,
    [delete_flag] [nchar](10) NULL,
    [Amount_LBP] [numeric](18, 2) NULL,
    [Amount_USd] [numeric](18, 2) NULL,
    [delete_date] [datetime] NULL,
    [delete_user] [nvarchar](50) NULL,
    [Expense_Type] [nvarchar](50) NULL,
    [modified_by] [nvarchar](50) NULL,
    [Rate] [numeric](18, 2) NULL,
    [Remarks] [nvarchar](500) NULL,
    [S_ID] [numeric](18, 0) NULL,
    [Total] [numeric](18, 2) NULL,
    [Warehouse] [nvarchar](50) NULL,
    [H_ID] [numeric](18, 0) NULL
)
GO

CREATE TABLE [dbo].[Fund_Statement](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Entry_Date] [datetime] NULL,
    [Debit] [numeric](18, 2) NULL,
    [Credit] [numeric](18, 2) NULL,
    [Balance_Before] [numeric](18, 2) NULL,
    [Balance_After] [numeric](18, 2) NULL,
    [Source] [nvarchar](50) NULL,
    [Action] [nvarchar](50) NULL,
    [Account] [nvarchar](50) NULL,
    [Notes] [nvarchar](500) NULL,
    [Priority] [int] NULL,
    [Name] [nvarchar](50) NULL,
    [Warehouse] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Funds](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Last_Modified] [datetime] NULL,
    [Modified_By] [nvarchar](50) NULL,
    [Safe_Cash] [numeric](18, 2) NULL,
    [Cashier_Cash] [numeric](18, 2) NULL,
    [Safe_Cheques] [numeric](18, 2) NULL,
    [Cashier_Cheques] [numeric](18, 2) NULL,
    [Warehouse] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Helpers](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Name] [nvarchar](50) NULL,
    [Entry_Date] [datetime] NULL,
    [Active_Date] [datetime] NULL,
    [Contract_Period] [numeric](18, 0) NULL,
    [Passport] [nvarchar](50) NULL,
    [Nationality] [nvarchar](50) NULL,
    [Office_Name] [nvarchar](50) NULL,
    [Sponsor_Name] [nvarchar](50) NULL,
    [Contact_Number] [nvarchar](50) NULL,
    [Religion] [nvarchar](50) NULL,
    [Languages] [nvarchar](100) NULL,
    [Notes1] [nvarchar](250) NULL,
    [Notes2] [nvarchar](250) NULL,
    [Notes3] [nvarchar](250) NULL,
    [Notes4] [nvarchar](250) NULL,
    [Contract_Start_Date_Flag] [nchar](10) NULL,
    [Contract_Start_Date] [datetime] NULL,
    [Contract_Expiry_Date_Flag] [nchar](10) NULL,
    [Contract_Expiry_Date] [datetime] NULL,
    [Arrival_Date_Flag] [nchar](10) NULL,
    [Arrival_Date] [datetime] NULL,
    [Departal_Date_Flag] [nchar](10) NULL,
    [Departal_Date] [datetime] NULL,
    [Modified_By] [nvarchar](50) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Main_Status] [nvarchar](50) NULL,
    [Notes5] [nvarchar](250) NULL,
    [Notes6] [nvarchar](250) NULL,
    [Notes7] [nvarchar](250) NULL,
    [Notes8] [nvarchar](250) NULL,
    [Years_Experience] [nvarchar](50) NULL,
    [Experience_Country] [nvarchar](50) NULL,
    [C_ID] [numeric](18, 0) NULL
)
GO

CREATE TABLE [dbo].[Helpers_Gallery](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [H_ID] [numeric](18, 0) NULL,
    [Entry_Date] [datetime] NULL,
    [Description] [nvarchar](50) NULL,
    [File_Name] [nvarchar](50) NULL,
    [File_Directory] [nvarchar](500) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Modified_By] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Helpers_Operations](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Entry_Date] [datetime] NULL,
    [H_ID] [numeric](18, 0) NULL,
    [C_ID] [numeric](18, 0) NULL,
    [Start_Date] [datetime] NULL,
    [End_Date] [datetime] NULL,
    [Days] [numeric](18, 0) NULL,
    [Status] [nvarchar](50) NULL,
    [Remarks] [nvarchar](500) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Modified_By] [nvarchar](50) NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Delete_Date] [datetime] NULL
)
GO

CREATE TABLE [dbo].[Helpers_Reminders](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Entry_Date] [datetime] NULL,
    [H_ID] [numeric](18, 0) NULL,
    [C_ID] [numeric](18, 0) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Modified_By] [nvarchar](50) NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Delete_Date] [datetime] NULL,
    [SMS_Type] [nvarchar](50) NULL,
    [SMS_Body] [nvarchar](300) NULL,
    [Reminder_Date] [datetime] NULL,
    [Num_Month] [numeric](18, 0) NULL
)
GO

CREATE TABLE [dbo].[HF_LOG](
    [Entry_Date] [datetime] NULL,
    [DB_Version] [nvarchar](50) NULL,
    [HF_ID] [numeric](18, 0) NULL,
    [HF_SUB_ID] [numeric](18, 0) NULL,
    [Status] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Inventory_Validation](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Entry_Date] [datetime] NULL,
    [Barcode] [nvarchar](50) NULL,
    [Delete_Flag] [numeric](18, 0) NULL,
    [Qty] [numeric](18, 0) NULL,
    [Category] [nvarchar](50) NULL,
    [Warehouse] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[License](
    [Counter] [nvarchar](50) NULL,
    [License_Key] [nvarchar](50) NULL,
    [License_Key2] [nvarchar](50) NULL,
    [Multiple_Select_Inventory] [char](10) NULL,
    [Install_Update] [char](10) NULL,
    [Last_Modified] [datetime] NULL,
    [Modified_By] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[License_Details](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [C_ID] [numeric](18, 0) NULL,
    [Description] [nvarchar](50) NULL,
    [Amount] [numeric](18, 2) NULL,
    [Entry_Date] [datetime] NULL,
    [Expiry_Date] [datetime] NULL,
    [Process_Flag] [nchar](10) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Warehouse] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Money_Transfer_Configuration](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Entry_Date] [datetime] NULL,
    [Section] [nvarchar](50) NULL,
    [Currency] [nvarchar](50) NULL,
    [Config_Type] [nvarchar](50) NULL,
    [T_ID] [numeric](18, 0) NULL,
    [A_ID] [numeric](18, 0) NULL,
    [Min] [numeric](18, 0) NULL,
    [Max] [numeric](18, 0) NULL,
    [Rate] [numeric](18, 2) NULL,
    [Comission] [numeric](18, 2) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Modified_By] [nvarchar](50) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Money_Transfer_Threshold_Buffer](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Entry_Date] [datetime] NULL,
    [Min] [numeric](18, 0) NULL,
    [Max] [numeric](18, 0) NULL,
    [Rate] [numeric](18, 2) NULL,
    [Comission] [numeric](18, 2) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Modified_By] [nvarchar](50) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Money_Transfers](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Warehouse] [nvarchar](50) NULL,
    [Entry_Date] [datetime] NULL,
    [Tranfer_Type] [nvarchar](50) NULL,
    [A_ID] [numeric](18, 0) NULL,
    [T_ID] [numeric](18, 0) NULL,
    [C_ID] [numeric](18, 0) NULL,
    [Multiplier] [nvarchar](50) NULL,
    [Currency] [nvarchar](50) NULL,
    [Include_Fees] [numeric](18, 2) NULL,
    [USD] [nvarchar](50) NULL,
    [LBP] [nvarchar](50) NULL,
    [rate] [numeric](18, 2) NULL,
    [AMT_Sent] [nvarchar](50) NULL,
    [comission] [numeric](18, 2) NULL,
    [Name_From] [nvarchar](50) NULL,
    [Name_To] [nvarchar](50) NULL,
    [Remarks] [nvarchar](500) NULL,
    [Payment_Type] [nvarchar](50) NULL,
    [Modified_By] [nvarchar](50) NULL,
    [delete_Flag] [nchar](10) NULL
)
GO

CREATE TABLE [dbo].[OMT_Details](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Entry_Date] [datetime] NULL,
    [C_ID] [numeric](18, 0) NULL,
    [Operation_Day] [datetime] NULL,
    [Operation_Day_Order_ID] [numeric](18, 0) NULL,
    [Shift_ID] [numeric](18, 0) NULL,
    [Amount_USD] [numeric](18, 2) NULL,
    [Amount_LBP] [numeric](18, 2) NULL,
    [Exchange_Rate] [nvarchar](50) NULL,
    [Total_Amount] [numeric](18, 2) NULL,
    [Type] [nvarchar](50) NULL,
    [modified_By] [nvarchar](50) NULL,
    [Warehouse] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[operation_day](
    [operation_day] [datetime] NULL,
    [status] [nvarchar](50) NULL,
    [order_id] [numeric](18, 0) NULL
)
GO

CREATE TABLE [dbo].[operation_Shift](
    [Operation_Day] [datetime] NULL,
    [status] [nvarchar](50) NULL,
    [order_id] [numeric](18, 0) NULL,
    [Shift_id] [numeric](18, 0) NULL,
    [counter] [nvarchar](50) NULL,
    [employee] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Order_Buffer](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [VAT_Percentage] [numeric](18, 2) NULL,
    [Warehouse] [nvarchar](50) NULL,
    [O_ID] [numeric](18, 0) NULL,
    [O_Date] [datetime] NULL,
    [Item_ID] [numeric](18, 0) NULL,
    [description] [nvarchar](50) NULL,
    [Cost_Price] [numeric](18, 0) NULL,
    [Price] [numeric](18, 2) NULL,
    [qty] [numeric](18, 2) NULL,
    [Total_Price] [numeric](18, 2) NULL,
    [Item_Discount] [numeric](18, 2) NULL,
    [Final_Price] [numeric](18, 2) NULL,
    [Category] [nvarchar](50) NULL,
    [Room_Id] [numeric](18, 0) NULL,
    [Therapist_Id] [numeric](18, 0) NULL,
    [Counter] [nvarchar](50) NULL,
    [TYPE] [nvarchar](50) NULL,
    [UOM] [nvarchar](50) NULL,
    [Predefined_Package] [char](10) NULL,
    [Number_Of_Sessions] [numeric](18, 0) NULL,
    [Link_Account] [char](10) NULL,
    [AC_ID] [numeric](18, 0) NULL,
    [Account_Action] [nvarchar](50) NULL,
    [Link_Stock] [char](10) NULL,
    [Barcode] [nvarchar](50) NULL,
    [Invoice_Display_Flag] [char](10) NULL,
    [Action_Amount] [numeric](18, 2) NULL,
    [Original_Unit_Price] [numeric](18, 2) NULL
)
GO

CREATE TABLE [dbo].[Order_Buffer_P1_C1](
    [Due_Date] [datetime] NULL,
    [O_ID] [numeric](18, 0) NULL,
    [O_Date] [datetime] NULL,
    [description] [nvarchar](50) NULL,
    [qty] [numeric](18, 2) NULL,
    [Therapist] [nvarchar](50) NULL,
    [Room] [nvarchar](50) NULL,
    [Type] [nvarchar](50) NULL,
    [Price] [numeric](18, 2) NULL,
    [Client] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Order_Buffer_P1_C2](
    [Due_Date] [datetime] NULL,
    [O_ID] [numeric](18, 0) NULL,
    [O_Date] [datetime] NULL,
    [description] [nvarchar](50) NULL,
    [qty] [numeric](18, 2) NULL,
    [Therapist] [nvarchar](50) NULL,
    [Room] [nvarchar](50) NULL,
    [Type] [nvarchar](50) NULL,
    [Price] [numeric](18, 2) NULL,
    [Client] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Order_Buffer_P2_C1](
    [Due_Date] [datetime] NULL,
    [O_ID] [numeric](18, 0) NULL,
    [O_Date] [datetime] NULL,
    [description] [nvarchar](50) NULL,
    [qty] [numeric](18, 2) NULL,
    [Type] [nvarchar](50) NULL,
    [Room] [nvarchar](50) NULL,
    [Therapist] [nvarchar](50) NULL,
    [Price] [numeric](18, 2) NULL,
    [Client] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Order_Buffer_P2_C2](
    [Due_Date] [datetime] NULL,
    [O_ID] [numeric](18, 0) NULL,
    [O_Date] [datetime] NULL,
    [description] [nvarchar](50) NULL,
    [qty] [numeric](18, 2) NULL,
    [Type] [nvarchar](50) NULL,
    [Room] [nvarchar](50) NULL,
    [Therapist] [nvarchar](50) NULL,
    [Price] [numeric](18, 2) NULL,
    [Client] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Order_Details](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Warehouse] [nvarchar](50) NULL,
    [Tenant] [nvarchar](50) NULL,
    [Employee] [nvarchar](50) NULL,
    [O_ID] [numeric](18, 0) NULL,
    [Operation_Day] [datetime] NULL,
    [Operation_Day_Order_ID] [numeric](18, 0) NULL,
    [Shift_Id] [numeric](18, 0) NULL,
    [O_Date] [datetime] NULL,
    [Item_id] [numeric](18, 0) NULL,
    [Description] [nvarchar](50) NULL,
    [Price] [numeric](18, 2) NULL,
    [Cost_Price] [numeric](18, 2) NULL,
    [Qty] [numeric](18, 2) NULL,
    [Qty_R] [numeric](18, 2) NULL,
    [Total_Price] [numeric](18, 2) NULL,
    [Item_Discount] [numeric](18, 2) NULL,
    [final_price] [numeric](18, 2) NULL,
    [Category] [nvarchar](50) NULL,
    [Therapist_Id] [numeric](18, 0) NULL,
    [Room_Id] [numeric](18, 0) NULL,
    [delete_flag] [nchar](10) NULL,
    [Type] [nvarchar](50) NULL,
    [VAT_Percentage] [numeric](18, 2) NULL,
    [VAT_Amount] [numeric](18, 2) NULL,
    [Barcode] [nvarchar](50) NULL,
    [C_ID] [numeric](18, 0) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL,
    [UOM] [nvarchar](50) NULL,
    [Predefined_Package] [char](10) NULL,
    [Number_Of_Sessions] [numeric](18, 0) NULL,
    [Link_Account] [char](10) NULL,
    [AC_ID] [numeric](18, 0) NULL,
    [Account_Action] [nvarchar](50) NULL,
    [Link_Stock] [char](10) NULL,
    [Service_Barcode] [nvarchar](50) NULL,
    [Invoice_Display_Flag] [char](10) NULL,
    [Action_Amount] [numeric](18, 2) NULL,
    [Highlight] [char](5) NULL,
    [Original_Unit_Price] [numeric](18, 2) NULL,
    [Counter] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Order_Main](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [C_ID] [numeric](18, 0) NULL,
    [Tenant] [nvarchar](50) NULL,
    [Col_ID] [numeric](18, 0) NULL,
    [A_ID] [numeric](18, 0) NULL,
    [O_ID] [numeric](18, 0) NULL,
    [O_Date] [datetime] NULL,
    [O_Status] [nvarchar](50) NULL,
    [Subtotal] [nvarchar](50) NULL,
    [discount] [numeric](18, 2) NULL,
    [Total] [numeric](18, 2) NULL,
    [State_Tax] [numeric](18, 2) NULL,
    [Excise_Tax] [numeric](18, 2) NULL,
    [Total_After_Tax] [numeric](18, 2) NULL,
    [Operation_Day] [datetime] NULL,
    [Operation_Day_Order_ID] [numeric](18, 0) NULL,
    [Shift_ID] [numeric](18, 0) NULL,
    [I_ID] [numeric](18, 0) NULL,
    [Payment_Flag] [nchar](10) NULL,
    [delete_flag] [nchar](10) NULL,
    [Counter] [nvarchar](50) NULL,
    [Additional_Tax] [numeric](18, 2) NULL,
    [delete_by] [nvarchar](255) NULL,
    [delete_date] [datetime] NULL,
    [Modified_By] [nvarchar](50) NULL,
    [Remarks] [nvarchar](500) NULL,
    [T_status] [nchar](10) NULL,
    [Warehouse] [nvarchar](50) NULL,
    [H_ID] [numeric](18, 0) NULL,
    [Payment_Method] [nvarchar](50) NULL,
    [Sales_Source] [nvarchar](50) NULL,
    [Prefix] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Order_return](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Warehouse] [nvarchar](50) NULL,
    [Tenant] [nvarchar](50) NULL,
    [return_number] [numeric](18, 0) NULL,
    [Invoice_Number] [numeric](18, 0) NULL,
    [Entry_Date] [datetime] NULL,
    [Operation_Day] [datetime] NULL,
    [Operation_Day_Order_ID] [numeric](18, 0) NULL,
    [Employee] [nvarchar](50) NULL,
    [shift_id] [numeric](18, 0) NULL,
    [Additional_Tax] [numeric](18, 2) NULL,
    [Branch] [nvarchar](50) NULL,
    [C_ID] [numeric](18, 0) NULL,
    [discount] [numeric](18, 2) NULL,
    [Excise_Tax] [numeric](18, 2) NULL,
    [Invoice_Text] [nvarchar](50) NULL,
    [Modified_By] [nvarchar](50) NULL,
    [State_Tax] [numeric](18, 2) NULL,
    [Subtotal] [nvarchar](50) NULL,
    [Total] [numeric](18, 2) NULL,
    [Total_After_Tax] [numeric](18, 2) NULL,
    [Currency] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Order_return_details](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [VAT_Percentage] [numeric](18, 2) NULL,
    [VAT_Amount] [numeric](18, 2) NULL,
    [Warehouse] [nvarchar](50) NULL,
    [delete_flag] [nchar](10) NULL,
    [Tenant] [nvarchar](50) NULL,
    [Category] [nvarchar](50) NULL,
    [Barcode] [nvarchar](50) NULL,
    [Counter] [nvarchar](50) NULL,
    [S_ID] [numeric](18, 0) NULL,
    [Comission] [numeric](18, 2) NULL,
    [return_number] [numeric](18, 0) NULL,
    [Invoice_Number] [numeric](18, 0) NULL,
    [Entry_Date] [datetime] NULL,
    [Description] [nvarchar](50) NULL,
    [Price] [numeric](18, 2) NULL,
    [Qty] [numeric](18, 2) NULL,
    [Total_Price] [numeric](18, 2) NULL,
    [Item_Discount] [numeric](18, 2) NULL,
    [final_price] [numeric](18, 2) NULL,
    [TYPE] [nvarchar](50) NULL,
    [Item_ID] [numeric](18, 0) NULL,
    [Operation_Day] [datetime] NULL,
    [Operation_Day_Order_ID] [numeric](18, 0) NULL,
    [shift_id] [numeric](18, 0) NULL,
    [Employee] [nvarchar](50) NULL,
    [OD_ID] [numeric](18, 0) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL,
    [ref_Number] [nvarchar](50) NULL,
    [Stock_ID] [numeric](18, 0) NULL,
    [Stock_Type] [nvarchar](50) NULL,
    [Total_Cost] [numeric](18, 2) NULL,
    [Weight_Gold] [numeric](18, 2) NULL,
    [UOM] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Other_Contacts](
    [id] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Mobile] [nvarchar](50) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Package_Management](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [OD_ID] [numeric](18, 0) NULL,
    [C_ID] [numeric](18, 0) NULL,
    [Entry_Date] [datetime] NULL,
    [Tenant] [nvarchar](50) NULL,
    [Employee] [nvarchar](50) NULL,
    [O_ID] [numeric](18, 0) NULL,
    [Therapist_ID] [numeric](18, 0) NULL,
    [Room_ID] [numeric](18, 0) NULL,
    [Operation_Day] [datetime] NULL,
    [Operation_Day_Order_Id] [numeric](18, 0) NULL,
    [Shift_ID] [numeric](18, 0) NULL,
    [Item_ID] [numeric](18, 0) NULL,
    [Description] [nvarchar](150) NULL,
    [Session_Number] [numeric](18, 0) NULL,
    [Consumed_Flag] [nchar](10) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Modified_By] [nvarchar](50) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Warehouse] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Payment_Details](
    [id] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Warehouse] [nvarchar](50) NULL,
    [Receipt_Number] [numeric](18, 0) NULL,
    [C_ID] [numeric](18, 0) NULL,
    [O_Date] [datetime] NULL,
    [operation_day] [datetime] NULL,
    [operation_day_order_id] [numeric](18, 0) NULL,
    [Shift_Id] [numeric](18, 0) NULL,
    [O_ID] [numeric](18, 0) NULL,
    [Total] [numeric](18, 2) NULL,
    [Type] [nvarchar](50) NULL,
    [Amount_USD] [numeric](18, 2) NULL,
    [Amount_LBP] [numeric](18, 2) NULL,
    [Exchange_Rate] [numeric](18, 2) NULL,
    [Total_Amount] [numeric](18, 2) NULL,
    [Bank] [nvarchar](50) NULL,
    [Cancel_flag] [char](10) NULL,
    [Cash_Date] [datetime] NULL,
    [Cheque_Number] [numeric](18, 0) NULL,
    [Card_Type] [nvarchar](50) NULL,
    [Card_Rate] [nvarchar](50) NULL,
    [A_ID] [numeric](18, 0) NULL,
    [Credit_Card_Id] [numeric](18, 0) NULL,
    [Card_Number] [nvarchar](50) NULL,
    [Amount_After_Card_Rate] [numeric](18, 2) NULL,
    [Counter] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Product](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Entry_Date] [datetime] NULL,
    [Client_ID] [numeric](18, 0) NULL,
    [C_ID] [numeric](18, 0) NULL,
    [Ref_Number] [nvarchar](50) NULL,
    [Qty] [numeric](18, 0) NULL,
    [Description] [nvarchar](250) NULL,
    [Image] [nvarchar](250) NULL,
    [Status] [nvarchar](50) NULL,
    [Prefix] [nvarchar](50) NULL,
    [Color] [nvarchar](50) NULL,
    [Size] [nvarchar](50) NULL,
    [Last_Modified] [datetime] NULL,
    [Last_Modified_By] [nvarchar](50) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Delete_Date] [datetime] NULL,
    [Mold_Ref_Number] [numeric](18, 0) NULL,
    [Type] [nvarchar](50) NULL,
    [Total_Cost_Price] [numeric](18, 2) NULL,
    [Total_Selling_Price] [numeric](18, 2) NULL,
    [Counter] [nvarchar](50) NULL,
    [Employee] [nvarchar](50) NULL,
    [Estimated_Weight] [numeric](18, 3) NULL,
    [Estimated_Selling_Price] [numeric](18, 2) NULL,
    [DownPayment] [numeric](18, 2) NULL,
    [Payment_Flag] [nchar](10) NULL,
    [product] [nvarchar](255) NULL,
    [ref] [numeric](18, 0) NULL,
    [paid_amount] [numeric](18, 2) NULL,
    [Delivery_Status] [nvarchar](50) NULL,
    [Delivered_By] [nvarchar](50) NULL,
    [Delivered_To] [nvarchar](50) NULL,
    [Delivery_Notes] [nvarchar](500) NULL,
    [Delivered_Time] [datetime] NULL,
    [modified_By] [nvarchar](50) NULL,
    [Operation_Day] [datetime] NULL,
    [Operation_Day_Order_ID] [numeric](18, 0) NULL,
    [Shift_ID] [numeric](18, 0) NULL,
    [Warehouse] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Product_Details](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [P_ID] [numeric](18, 0) NULL,
    [S_ID] [numeric](18, 0) NULL,
    [Type] [nvarchar](50) NULL,
    [Type_Service] [nvarchar](50) NULL,
    [Start_Date] [datetime] NULL,
    [Weight_Before] [numeric](18, 3) NULL,
    [Status] [nvarchar](50) NULL,
    [Weight_After] [numeric](18, 3) NULL,
    [Loss] [numeric](18, 3) NULL,
    [Supplier_Usd] [numeric](18, 2) NULL,
    [Item_Cost_Price] [numeric](18, 2) NULL,
    [Finish_Date] [datetime] NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Item_Selling_Price] [numeric](18, 2) NULL,
    [Description] [nvarchar](255) NULL,
    [product] [nvarchar](255) NULL,
    [Estimated_Selling_Price] [nvarchar](50) NULL,
    [Deposit] [numeric](18, 2) NULL,
    [Serial_Number] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Purchase_Order](
    [id] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [PO_ID] [numeric](18, 0) NULL,
    [Entry_Date] [datetime] NULL,
    [PO_Type] [nvarchar](50) NULL,
    [Modified_By] [nvarchar](50) NULL,
    [delete_flag] [nchar](10) NULL,
    [Consignment_Flag] [nchar](10) NULL,
    [S_ID] [numeric](18, 0) NULL,
    [Supplier_Invoice] [nvarchar](50) NULL,
    [Total_Cost_Price] [numeric](18, 2) NULL,
    [Warehouse] [nvarchar](50) NULL,
    [Move_Flag] [char](10) NULL,
    [Doc_Do] [numeric](18, 2) NULL,
    [Customs_Formality] [numeric](18, 2) NULL,
    [FIO] [numeric](18, 2) NULL,
    [Land_Transport] [numeric](18, 2) NULL,
    [Insurance] [numeric](18, 2) NULL,
    [Sea_Freight] [numeric](18, 2) NULL,
    [Extra_Expenses] [numeric](18, 2) NULL,
    [Customs] [numeric](18, 2) NULL,
    [VAT] [numeric](18, 2) NULL,
    [VAT_Amount] [numeric](18, 2) NULL,
    [Exchange_Rate] [numeric](18, 2) NULL
)
GO

CREATE TABLE [dbo].[Purchase_Order_Details](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [PO_ID] [numeric](18, 0) NULL,
    [Weight] [nvarchar](50) NULL,
    [Barcode] [nvarchar](50) NULL,
    [Barcode_Num] [nvarchar](50) NULL,
    [S_ID] [numeric](18, 0) NULL,
    [Description] [nvarchar](50) NULL,
    [Category] [nvarchar](50) NULL,
    [Brand] [nvarchar](50) NULL,
    [General1] [nvarchar](50) NULL,
    [General2] [nvarchar](50) NULL,
    [General3] [nvarchar](50) NULL,
    [General4] [nvarchar](50) NULL,
    [Choice] [nvarchar](50) NULL,
    [Choice2] [nvarchar](50) NULL,
    [QTY_Original] [numeric](18, 2) NULL,
    [QTY] [numeric](18, 2) NULL,
    [QTY_Ordered] [numeric](18, 2) NULL,
    [Delivery_Date] [datetime] NULL,
    [Cost_Price_Usd] [numeric](18, 2) NULL,
    [Cost_Price_LBP] [numeric](18, 2) NULL,
    [Cost_Price_EUR] [numeric](18, 2) NULL,
    [Cost_Price_Additional] [numeric](18, 2) NULL,
    [Selling_Price_USd] [numeric](18, 2) NULL,
    [Selling_Price_LBP] [numeric](18, 2) NULL,
    [Selling_Price_EUR] [numeric](18, 2) NULL,
    [P_ID] [numeric](18, 0) NULL,
    [Entry_Date] [datetime] NULL,
    [Last_Modified] [datetime] NULL,
    [last_modified_by] [nvarchar](50) NULL,
    [delete_flag] [nchar](10) NULL,
    [Image_File_Name] [nvarchar](300) NULL,
    [Image_File_Directory] [nvarchar](300) NULL,
    [delete_date] [datetime] NULL,
    [Expiry_Date] [datetime] NULL,
    [Expiry_Flag] [nchar](10) NULL,
    [QTY_Pack] [numeric](18, 2) NULL,
    [warehouse] [nvarchar](50) NULL,
    [UOM] [nvarchar](50) NULL,
    [Secondary_Flag] [char](10) NULL,
    [Discounted_Percentage] [numeric](18, 2) NULL,
    [Price_After_Discount] [numeric](18, 2) NULL,
    [VAT_Percentage] [numeric](18, 2) NULL,
    [VAT_Amount] [numeric](18, 2) NULL,
    [Image_DB] [image] NULL,
    [Sale_Discount] [numeric](18, 2) NULL
)
GO

CREATE TABLE [dbo].[Quotation_Details](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Warehouse] [nvarchar](50) NULL,
    [Tenant] [nvarchar](50) NULL,
    [Employee] [nvarchar](50) NULL,
    [O_ID] [numeric](18, 0) NULL,
    [Operation_Day] [datetime] NULL,
    [operation_day_order_id] [numeric](18, 0) NULL,
    [Shift_ID] [numeric](18, 0) NULL,
    [O_Date] [datetime] NULL,
    [Item_ID] [numeric](18, 0) NULL,
    [Description] [nvarchar](50) NULL,
    [Price] [numeric](18, 2) NULL,
    [Cost_Price] [numeric](18, 2) NULL,
    [qty] [numeric](18, 2) NULL,
    [qty_R] [numeric](18, 2) NULL,
    [Total_Price] [numeric](18, 2) NULL,
    [Item_Discount] [numeric](18, 2) NULL,
    [Final_Price] [numeric](18, 2) NULL,
    [Category] [nvarchar](50) NULL,
    [Therapist_Id] [numeric](18, 0) NULL,
    [Room_ID] [numeric](18, 0) NULL,
    [delete_flag] [nchar](10) NULL,
    [Type] [nvarchar](50) NULL,
    [Predefined_Package] [char](10) NULL,
    [Number_Of_Sessions] [numeric](18, 0) NULL,
    [Invoice_Display_Flag] [char](10) NULL,
    [Link_Account] [char](10) NULL,
    [AC_ID] [numeric](18, 0) NULL,
    [Account_Action] [nvarchar](50) NULL,
    [Link_Stock] [char](10) NULL,
    [Service_Barcode] [nvarchar](50) NULL,
    [Action_Amount] [numeric](18, 2) NULL,
    [Original_Unit_Price] [numeric](18, 2) NULL,
    [VAT_Percentage] [numeric](18, 2) NULL,
    [VAT_Amount] [numeric](18, 2) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL,
    [UOM] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Quotation_Main](
    [C_ID] [numeric](18, 0) NULL,
    [Tenant] [nvarchar](50) NULL,
    [Col_Id] [numeric](18, 0) NULL,
    [A_ID] [numeric](18, 0) NULL,
    [O_ID] [numeric](18, 0) NULL,
    [O_Date] [datetime] NULL,
    [O_Status] [nvarchar](50) NULL,
    [Subtotal] [nvarchar](50) NULL,
    [Discount] [nvarchar](50) NULL,
    [Total] [numeric](18, 2) NULL,
    [Operation_Day] [datetime] NULL,
    [Operation_Day_Order_Id] [numeric](18, 0) NULL,
    [Shift_ID] [numeric](18, 0) NULL,
    [I_ID] [numeric](18, 0) NULL,
    [Payment_Flag] [nchar](10) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Counter] [nvarchar](50) NULL,
    [Additional_Tax] [numeric](18, 2) NULL,
    [Credit_Flag] [nchar](10) NULL,
    [delete_by] [nvarchar](255) NULL,
    [delete_date] [datetime] NULL,
    [Excise_Tax] [numeric](18, 2) NULL,
    [Modified_By] [nvarchar](50) NULL,
    [Prefix] [nvarchar](50) NULL,
    [remarks] [nvarchar](500) NULL,
    [State_Tax] [numeric](18, 2) NULL,
    [Total_After_Tax] [numeric](18, 2) NULL,
    [Warehouse] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Reservation_Items](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [CT_ID] [numeric](18, 0) NULL,
    [Item] [nvarchar](50) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Status] [nvarchar](50) NULL,
    [Modified_by] [nvarchar](50) NULL,
    [Notes] [nvarchar](550) NULL,
    [C_ID] [numeric](18, 0) NULL,
    [Payment_Flag] [char](10) NULL,
    [Price] [numeric](18, 2) NULL,
    [Sales_Flag] [char](10) NULL,
    [Last_Modified] [datetime] NULL
)
GO

CREATE TABLE [dbo].[Reservations_Log](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Entry_Date] [datetime] NULL,
    [Category] [nvarchar](50) NULL,
    [Item] [nvarchar](50) NULL,
    [Old_Status] [nvarchar](50) NULL,
    [New_Status] [nvarchar](50) NULL,
    [Notes] [nvarchar](550) NULL,
    [ModifiedBy] [nvarchar](50) NULL,
    [Price] [numeric](18, 2) NULL,
    [Sales_Flag] [char](10) NULL
)
GO

CREATE TABLE [dbo].[RT_Appointment_Columns](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [col1] [nvarchar](50) NULL,
    [Col2] [nvarchar](50) NULL,
    [Col3] [nvarchar](50) NULL,
    [Col4] [nvarchar](50) NULL,
    [Col5] [nvarchar](50) NULL,
    [Col6] [nvarchar](50) NULL,
    [Col7] [nvarchar](50) NULL,
    [Col8] [nvarchar](50) NULL,
    [Col9] [nvarchar](50) NULL,
    [Col10] [nvarchar](50) NULL,
    [col11] [nvarchar](50) NULL,
    [Col12] [nvarchar](50) NULL,
    [Col13] [nvarchar](50) NULL,
    [Col14] [nvarchar](50) NULL,
    [Col15] [nvarchar](50) NULL,
    [Col16] [nvarchar](50) NULL,
    [Col17] [nvarchar](50) NULL,
    [Col18] [nvarchar](50) NULL,
    [Col19] [nvarchar](50) NULL,
    [Col20] [nvarchar](50) NULL,
    [start_date] [datetime] NULL,
    [end_date] [datetime] NULL
)
GO

CREATE TABLE [dbo].[RT_HEADER](
    [COL1] [nvarchar](50) NULL,
    [COL2] [nvarchar](50) NULL,
    [COL3] [nvarchar](50) NULL,
    [COL4] [nvarchar](50) NULL,
    [COL5] [nvarchar](50) NULL,
    [COL6] [nvarchar](50) NULL,
    [COL7] [nvarchar](50) NULL,
    [row] [numeric](18, 0) NULL
)
GO

CREATE TABLE [dbo].[Scheduled_Tasks](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Start_Date] [datetime] NULL,
    [Schedule_Type] [nvarchar](50) NULL,
    [Details] [nvarchar](500) NULL,
    [Next_Date] [datetime] NULL,
    [Recurrent_Type] [nvarchar](50) NULL,
    [Recurrent_Period] [numeric](18, 0) NULL,
    [Recurrent_Flag] [nchar](10) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Status] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Service_Account_Statement](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Entry_Date] [datetime] NULL,
    [Debit] [numeric](18, 2) NULL,
    [Credit] [numeric](18, 2) NULL,
    [Balance_Before] [numeric](18, 2) NULL,
    [Balance_After] [numeric](18, 2) NULL,
    [Reference] [nvarchar](50) NULL,
    [C_ID] [nchar](10) NULL,
    [A_ID] [nchar](10) NULL,
    [R_ID] [nvarchar](50) NULL,
    [Priority] [int] NULL,
    [Remarks] [nvarchar](250) NULL,
    [Warehouse] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_Accounts](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Account] [nvarchar](50) NULL,
    [Balance] [numeric](18, 2) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_Accounts_Services](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Account] [nvarchar](50) NULL,
    [Balance] [numeric](18, 2) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Money_Transfer] [char](10) NULL
)
GO

CREATE TABLE [dbo].[Setup_Bank](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Bank] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_Brands](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Brand] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_Building](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [P_ID] [numeric](18, 0) NULL,
    [Building] [nvarchar](50) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Tenant] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_Cards_Type](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Card_Type] [nvarchar](50) NULL,
    [Rate] [numeric](18, 2) NULL,
    [A_ID] [numeric](18, 0) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_Category](
    [id] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Item_Category] [nvarchar](50) NULL,
    [VAT] [numeric](18, 2) NULL,
    [delete_Flag] [nchar](10) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_CHOICE](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Choice] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_Collector](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Collector] [nvarchar](50) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Delete_Date] [datetime] NULL,
    [Tenant] [nvarchar](50) NULL
)
GO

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
)
GO

CREATE TABLE [dbo].[Setup_Customized_Description](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Customized_Description] [nvarchar](50) NULL,
    [License] [char](10) NULL
)
GO

CREATE TABLE [dbo].[Setup_Description](
    [id] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Description] [nvarchar](250) NULL,
    [Duration] [nvarchar](50) NULL,
    [Price] [numeric](18, 2) NULL,
    [Category] [nvarchar](50) NULL,
    [delete_flag] [nchar](10) NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Delete_date] [datetime] NULL,
    [discount_flag] [nvarchar](10) NULL,
    [fore_Color] [nvarchar](50) NULL,
    [Back_color] [nvarchar](50) NULL,
    [Predefined_Package] [char](10) NULL,
    [Number_Of_Sessions] [numeric](18, 0) NULL,
    [Double_Service] [char](10) NULL,
    [Bundle] [char](10) NULL,
    [Cost_Price] [numeric](18, 2) NULL,
    [Link_Account] [char](10) NULL,
    [A_ID] [numeric](18, 0) NULL,
    [Account_Action] [nvarchar](50) NULL,
    [Link_Stock] [char](10) NULL,
    [Barcode] [nvarchar](50) NULL,
    [Invoice_Display_Flag] [char](10) NULL,
    [Action_Amount] [numeric](18, 2) NULL,
    [Image_Flag] [nchar](10) NULL,
    [Image_Location] [nvarchar](500) NULL,
    [Scaled_Item] [nchar](10) NULL,
    [VAT_Percentage] [numeric](18, 2) NULL
)
GO

CREATE TABLE [dbo].[Setup_Expense](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Expense] [nvarchar](50) NULL,
    [Category] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_General1](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [General] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_General2](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [General] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_General3](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [General] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_General4](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [General] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_Generator_Option](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Generator_Option] [nvarchar](50) NULL,
    [Generator_Price] [numeric](18, 2) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Tenant] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_Group](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Groups] [nvarchar](50) NULL,
    [Discount] [nvarchar](50) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_Gym_Membership](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Membership] [nvarchar](50) NULL,
    [Type] [nvarchar](50) NULL,
    [Period] [nchar](10) NULL,
    [Price] [numeric](18, 2) NULL,
    [Month] [nvarchar](50) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_Helpers_SMS_Type](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [SMS_Type] [nvarchar](50) NULL,
    [SMS_Body] [nvarchar](300) NULL
)
GO

CREATE TABLE [dbo].[Setup_Internet_Option](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Internet_Option] [nvarchar](50) NULL,
    [Number_Days] [numeric](18, 0) NULL,
    [Internet_Cost_Price] [numeric](18, 2) NULL,
    [Internet_Selling_Price] [numeric](18, 2) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Months] [numeric](18, 0) NULL,
    [cost_Price] [numeric](18, 0) NULL,
    [Tenant] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_Lockers](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Locker] [nvarchar](50) NULL,
    [Available] [nchar](10) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Last_Modified] [datetime] NULL,
    [Modified_by] [nvarchar](50) NULL,
    [Used_By] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_Money_Transfer_Type](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Type] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_Motor](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Motor] [nvarchar](50) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Delete_Date] [datetime] NULL,
    [Tenant] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_Other1_Option](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Other1_Option] [nvarchar](50) NULL,
    [Other1_Price] [nvarchar](50) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Tenant] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_Other2_Option](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Other2_Option] [nvarchar](50) NULL,
    [Other2_Price] [nvarchar](50) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Tenant] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_Printers](
    [orders_1] [nvarchar](50) NULL,
    [orders_2] [nvarchar](50) NULL,
    [Cashier] [nvarchar](50) NULL,
    [Counter] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_Products](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Product] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_Province](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Province] [nvarchar](50) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Tenant] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_Reservation_Category](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Category] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_Rooms](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Room] [nvarchar](50) NULL,
    [Reservations] [numeric](18, 2) NULL,
    [delete_flag] [nchar](10) NULL,
    [delete_date] [datetime] NULL,
    [delete_user] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_Satellite_Option](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Satellite_Option] [nvarchar](50) NULL,
    [Satellite_Price] [nvarchar](50) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Tenant] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_Sender_Id](
    [Sender_Id] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_Services_Columns](
    [Col1] [nvarchar](50) NULL,
    [Col2] [nvarchar](50) NULL,
    [Col3] [nvarchar](50) NULL,
    [Col4] [nvarchar](50) NULL,
    [Col5] [nvarchar](50) NULL,
    [Col6] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_Size](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Item_Size] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_Source](
    [Source] [nvarchar](50) NULL,
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL
)
GO

CREATE TABLE [dbo].[Setup_Taxes](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Additional_Tax] [numeric](18, 2) NULL,
    [Excise_Tax] [numeric](18, 2) NULL,
    [State_Tax] [numeric](18, 2) NULL
)
GO

CREATE TABLE [dbo].[Setup_Therapists](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Therapist] [nvarchar](50) NULL,
    [delete_flag] [nchar](10) NULL,
    [delete_date] [datetime] NULL,
    [delete_user] [nvarchar](50) NULL,
    [Show_Flag] [int] NULL,
    [Order_Flag] [int] NULL,
    [Image_Location] [nvarchar](max) NULL
)
GO

CREATE TABLE [dbo].[Setup_Therapists_Services](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [S_ID] [numeric](18, 0) NULL,
    [TH_ID] [numeric](18, 0) NULL,
    [delete_flag] [nchar](10) NULL,
    [delete_date] [datetime] NULL,
    [delete_user] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Setup_Type_Service](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Type_Service] [nvarchar](50) NULL,
    [Price] [numeric](18, 0) NULL
)
GO

CREATE TABLE [dbo].[Setup_Warehouses](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Warehouse] [nvarchar](50) NULL,
    [Account] [numeric](18, 2) NULL,
    [Account_Cheques] [numeric](18, 2) NULL,
    [Delete_Flag] [char](10) NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Delete_Date] [datetime] NULL,
    [Account_Secondary] [numeric](18, 2) NULL,
    [Account_USD] [numeric](18, 2) NULL
)
GO

CREATE TABLE [dbo].[Stock](
    [id] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [S_ID] [numeric](18, 0) NULL,
    [Barcode] [nvarchar](50) NULL,
    [Description] [nvarchar](500) NULL,
    [Category] [nvarchar](50) NULL,
    [Color] [nvarchar](50) NULL,
    [Choice] [nvarchar](50) NULL,
    [Size] [nvarchar](50) NULL,
    [Cost_Price_LBP] [numeric](18, 2) NULL,
    [Selling_Price_LBP] [numeric](18, 2) NULL,
    [QTY] [numeric](18, 2) NULL,
    [delete_Flag] [nchar](10) NULL,
    [Entry_Date] [datetime] NULL,
    [Cost_Price_USD] [numeric](18, 2) NULL,
    [Cost_Price_Additional] [numeric](18, 2) NULL,
    [Selling_Price_USd] [numeric](18, 2) NULL,
    [QTY_Original] [numeric](18, 2) NULL,
    [QTY_Ordered] [numeric](18, 2) NULL,
    [Delivery_Date] [datetime] NULL,
    [P_ID] [numeric](18, 0) NULL,
    [Last_Modified] [datetime] NULL,
    [Last_Modified_by] [nvarchar](50) NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Delete_Date] [datetime] NULL,
    [Cost_Price_EUR] [numeric](18, 2) NULL,
    [Selling_Price_EUR] [numeric](18, 2) NULL,
    [gender] [nvarchar](50) NULL,
    [Brand] [nvarchar](50) NULL,
    [season] [nvarchar](50) NULL,
    [POD_ID] [numeric](18, 0) NULL,
    [PO_ID] [numeric](18, 0) NULL,
    [Barcode_Num] [nchar](10) NULL,
    [General1] [nvarchar](50) NULL,
    [General2] [nvarchar](50) NULL,
    [General3] [nvarchar](50) NULL,
    [General4] [nvarchar](50) NULL,
    [Image_File_Name] [nvarchar](300) NULL,
    [Image_File_Directory] [nvarchar](300) NULL,
    [Choice2] [nvarchar](50) NULL,
    [Selling_Labor] [numeric](18, 2) NULL,
    [Gold_Flag] [nchar](10) NULL,
    [Secondary_Flag] [nvarchar](50) NULL,
    [Weight] [nvarchar](50) NULL,
    [Warehouse] [nvarchar](50) NULL,
    [QTY_PACK] [numeric](18, 2) NULL,
    [Expiry_Flag] [nchar](10) NULL,
    [Expiry_Date] [datetime] NULL,
    [CT_ID] [numeric](18, 0) NULL,
    [UOM] [nvarchar](50) NULL,
    [Image_DB] [image] NULL,
    [Sale_Discount] [numeric](18, 2) NULL,
    [Min_Qty] [numeric](18, 2) NULL,
    [Qty_Inv] [numeric](18, 2) NULL
)
GO

CREATE TABLE [dbo].[Stock_Expiry_Balances](
    [Balance] [numeric](18, 2) NULL,
    [Barcode] [nvarchar](50) NULL,
    [Expiry_Date] [datetime] NULL,
    [Last_Modified] [datetime] NULL,
    [Modified_By] [nvarchar](50) NULL,
    [Warehouse] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Stock_Expiry_Trace](
    [Balance_After] [numeric](18, 2) NULL,
    [Balance_Before] [numeric](18, 2) NULL,
    [Barcode] [nvarchar](50) NULL,
    [Entry_Date] [datetime] NULL,
    [Expiry_Date] [datetime] NULL,
    [Functionality] [nvarchar](50) NULL,
    [Modified_By] [nvarchar](50) NULL,
    [Qty] [numeric](18, 2) NULL,
    [Source] [nvarchar](50) NULL,
    [Warehouse] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Stock_Multiple_Barcodes](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Entry_Date] [datetime] NULL,
    [Multiple_Barcode] [nvarchar](50) NULL,
    [barcode] [nvarchar](50) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Modified_By] [nvarchar](50) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Stock_Multiple_Qty](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Entry_Date] [datetime] NULL,
    [General1] [nvarchar](50) NULL,
    [General2] [nvarchar](50) NULL,
    [Qty] [numeric](18, 2) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Modified_By] [nvarchar](50) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Stock_Trace](
    [id] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [CT_ID] [numeric](18, 0) NULL,
    [Warehouse] [nvarchar](50) NULL,
    [Qty_Pack] [numeric](18, 2) NULL,
    [Expiry_Flag] [nchar](10) NULL,
    [Expiry_Date] [datetime] NULL,
    [Barcode] [nvarchar](50) NULL,
    [S_ID] [numeric](18, 0) NULL,
    [Description] [nvarchar](500) NULL,
    [Category] [nvarchar](50) NULL,
    [General1] [nvarchar](50) NULL,
    [General2] [nvarchar](50) NULL,
    [General3] [nvarchar](50) NULL,
    [General4] [nvarchar](50) NULL,
    [Choice] [nvarchar](50) NULL,
    [QTY_Original] [numeric](18, 2) NULL,
    [QTY] [numeric](18, 2) NULL,
    [QTY_Ordered] [numeric](18, 2) NULL,
    [Delivery_Date] [datetime] NULL,
    [Cost_Price_Usd] [numeric](18, 2) NULL,
    [Cost_Price_LBP] [numeric](18, 2) NULL,
    [Cost_Price_Eur] [numeric](18, 2) NULL,
    [Cost_Price_Additional] [numeric](18, 2) NULL,
    [Selling_Price_USd] [numeric](18, 2) NULL,
    [Selling_Price_LBP] [numeric](18, 2) NULL,
    [Selling_Price_Eur] [numeric](18, 2) NULL,
    [P_ID] [numeric](18, 0) NULL,
    [Entry_Date] [datetime] NULL,
    [Last_Modified] [datetime] NULL,
    [Last_Modified_by] [nvarchar](50) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Source] [nvarchar](50) NULL,
    [Gold_Flag] [nchar](10) NULL,
    [Selling_Labor] [numeric](18, 2) NULL,
    [UOM] [nvarchar](50) NULL,
    [Choice2] [nvarchar](50) NULL,
    [Client] [nvarchar](50) NULL,
    [VAT_Amount] [numeric](18, 2) NULL,
    [Discount_Percentage] [numeric](18, 2) NULL,
    [Sale_Discount] [numeric](18, 2) NULL,
    [Weight] [nvarchar](50) NULL,
    [Secondary_Flag] [nvarchar](50) NULL,
    [Brand] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Stock_Update_log](
    [QTY] [numeric](18, 2) NULL,
    [UOM] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Supplier_Payment_Details](
    [id] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Warehouse] [nvarchar](50) NULL,
    [Receipt_Number] [numeric](18, 0) NULL,
    [Entry_Date] [datetime] NULL,
    [value_date] [datetime] NULL,
    [Amount_USD] [numeric](18, 2) NULL,
    [Amount_Lbp] [numeric](18, 2) NULL,
    [Currency_Rate] [numeric](18, 2) NULL,
    [Payment_Type] [nvarchar](50) NULL,
    [S_ID] [numeric](18, 0) NULL,
    [Operator] [nvarchar](50) NULL,
    [Bank] [nvarchar](50) NULL,
    [Bank_Number] [nvarchar](50) NULL,
    [Cash_Date] [datetime] NULL,
    [Operation_Day] [datetime] NULL,
    [operation_Day_order_ID] [numeric](18, 0) NULL,
    [shift_id] [numeric](18, 0) NULL,
    [Cancel_flag] [char](10) NULL,
    [Credit_Card_Type] [nvarchar](50) NULL,
    [E_ID] [numeric](18, 0) NULL,
    [Name] [nvarchar](50) NULL,
    [A_ID] [numeric](18, 2) NULL
)
GO

CREATE TABLE [dbo].[Supplier_Statement](
    [id] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Warehouse] [nvarchar](50) NULL,
    [Entry_date] [datetime] NULL,
    [Debit] [numeric](18, 2) NULL,
    [Credit] [numeric](18, 2) NULL,
    [balance_before] [numeric](18, 2) NULL,
    [balance_after] [numeric](18, 2) NULL,
    [Reference] [nvarchar](50) NULL,
    [S_ID] [numeric](18, 0) NULL,
    [R_ID] [nvarchar](50) NULL,
    [Priority] [int] NULL,
    [Remarks] [nvarchar](250) NULL
)
GO

CREATE TABLE [dbo].[Suppliers](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Tenant] [nvarchar](50) NULL,
    [Name] [nvarchar](50) NULL,
    [Type] [nvarchar](50) NULL,
    [account_balance] [numeric](18, 2) NULL,
    [Phone] [nvarchar](50) NULL,
    [mobile] [nvarchar](50) NULL,
    [email] [nvarchar](50) NULL,
    [address] [nvarchar](50) NULL,
    [Active_Date] [datetime] NULL,
    [remarks] [nvarchar](500) NULL,
    [MOF] [nvarchar](50) NULL,
    [delete_Flag] [nchar](10) NULL,
    [delete_date] [datetime] NULL,
    [delete_user] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[tap_log](
    [Entry_date] [datetime] NULL,
    [mobile] [nvarchar](50) NULL,
    [Name] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Task_Reminder](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Entry_Date] [datetime] NULL,
    [Schedule_Type] [nvarchar](50) NULL,
    [Details] [nvarchar](500) NULL,
    [Expiry_Date] [datetime] NULL,
    [Recurring_Days] [numeric](18, 0) NULL,
    [Recurrent_Flag] [nchar](10) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Status] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Tenant](
    [Tenant] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[TJS_Config](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Allow_Discount_Per_Item] [nchar](10) NULL,
    [Return_Order_Access] [nchar](10) NULL,
    [Prices_TTC_Flag] [char](10) NULL,
    [Move_CheckIN_Appt] [char](10) NULL,
    [Default_Sales_Source] [nvarchar](50) NULL,
    [Extra_Therapist] [char](10) NULL,
    [Disable_Appointment_Service_List] [char](10) NULL,
    [Sales_Archive_Query] [nvarchar](500) NULL,
    [Service_Print_Count] [char](10) NULL,
    [Invoice_Print_Count] [char](10) NULL,
    [Application_Update_Location] [nvarchar](500) NULL,
    [Dynamic_Print_Layouts] [char](10) NULL
)
GO

CREATE TABLE [dbo].[TJS_Layout_Config](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Template_Name] [nvarchar](50) NULL,
    [Entry_Date] [datetime] NULL,
    [Last_Modified] [datetime] NULL,
    [Created_By] [nvarchar](50) NULL,
    [Modified_By] [nvarchar](50) NULL,
    [Counter] [nvarchar](50) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [char](10) NULL,
    [Bts_CB_Font] [nvarchar](50) NULL,
    [Bts_CB_Bold] [char](10) NULL,
    [Bts_CB_Italic] [char](10) NULL,
    [Bts_CB_Font_Size] [char](10) NULL,
    [Bts_CB_ForeColor] [nvarchar](50) NULL,
    [Bts_CB_BackColor] [nvarchar](50) NULL,
    [L_RB_Font] [nvarchar](50) NULL,
    [L_RB_Bold] [char](10) NULL,
    [L_RB_Italic] [char](10) NULL,
    [L_RB_Font_Size] [char](10) NULL,
    [L_RB_ForeColor] [nvarchar](50) NULL,
    [L_RB_BackColor] [nvarchar](50) NULL,
    [T_Font] [nvarchar](50) NULL,
    [T_Bold] [char](10) NULL,
    [T_Italic] [char](10) NULL,
    [T_Font_Size] [char](10) NULL,
    [T_ForeColor] [nvarchar](50) NULL,
    [T_BackColor] [nvarchar](50) NULL,
    [M_Font] [nvarchar](50) NULL,
    [M_Bold] [char](10) NULL,
    [M_Italic] [char](10) NULL,
    [M_Font_Size] [char](10) NULL,
    [M_ForeColor] [nvarchar](50) NULL,
    [M_BackColor] [nvarchar](50) NULL,
    [Frm_BackColor] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Transfer_Details](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [O_ID] [numeric](18, 0) NULL,
    [Item_ID] [numeric](18, 0) NULL,
    [Barcode] [nvarchar](50) NULL,
    [Warehouse] [nvarchar](50) NULL,
    [cost_price] [numeric](18, 0) NULL,
    [delete_flag] [nchar](10) NULL,
    [O_Date] [datetime] NULL,
    [Qty] [numeric](18, 2) NULL,
    [Description] [nvarchar](50) NULL,
    [Price] [numeric](18, 2) NULL
)
GO

CREATE TABLE [dbo].[Transfer_Main](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Modified_By] [nvarchar](50) NULL,
    [O_Date] [datetime] NULL,
    [O_ID] [numeric](18, 0) NULL,
    [O_Status] [nvarchar](50) NULL,
    [Operation_Day] [datetime] NULL,
    [Operation_Day_Order_Id] [numeric](18, 0) NULL,
    [Shift_ID] [numeric](18, 0) NULL,
    [total] [numeric](18, 2) NULL,
    [S_ID] [numeric](18, 0) NULL
)
GO

CREATE TABLE [dbo].[Users](
    [User_Name] [nvarchar](50) NULL,
    [Password] [nvarchar](50) NULL,
    [Access_Right] [nvarchar](50) NULL,
    [Code] [nvarchar](50) NULL,
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [ThumbImp] [varbinary](max) NULL,
    [Mobile] [nvarchar](50) NULL,
    [Rate_Hour] [nvarchar](50) NULL,
    [Annual_Leave] [nvarchar](50) NULL,
    [Emergency_Contact] [nvarchar](500) NULL,
    [Remarks] [nvarchar](500) NULL,
    [Active_Date] [datetime] NULL,
    [Delete_Flag] [char](10) NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Delete_Date] [datetime] NULL,
    [Image_File_Directory] [nvarchar](300) NULL,
    [Image_File_Name] [nvarchar](300) NULL,
    [Layout_Template_ID] [nvarchar](50) NULL DEFAULT ('2'),
    [Default_Language] [nvarchar](50) NULL DEFAULT ('en')
)
GO

CREATE TABLE [dbo].[Vouchers](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Entry_Date] [datetime] NULL,
    [Purchase_Date] [datetime] NULL,
    [Expiry_Date] [datetime] NULL,
    [C_ID_From] [numeric](18, 0) NULL,
    [C_ID_To] [numeric](18, 0) NULL,
    [Reference] [nvarchar](50) NULL,
    [Amount] [numeric](18, 2) NULL,
    [Remarks] [nvarchar](500) NULL,
    [Consumed] [nchar](10) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_Date] [datetime] NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Operation_Day] [datetime] NULL,
    [Operation_Day_Order_ID] [numeric](18, 0) NULL,
    [Warehouse] [nvarchar](50) NULL
)
GO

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
)
GO

CREATE TABLE [dbo].[Z_Adjustment](
    [A_ID] [numeric](18, 0) NULL,
    [Entry_Date] [datetime] NULL,
    [Type] [nvarchar](50) NULL,
    [Debit] [numeric](18, 2) NULL,
    [Credit] [numeric](18, 2) NULL,
    [Reason] [nvarchar](50) NULL,
    [Date_From] [datetime] NULL,
    [Date_To] [datetime] NULL
)
GO

CREATE TABLE [dbo].[Z_Barcode](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Barcode] [nvarchar](50) NULL,
    [Description] [nvarchar](50) NULL,
    [Weight] [nvarchar](50) NULL,
    [Price] [nvarchar](50) NULL,
    [Selling_Labor] [nvarchar](150) NULL,
    [Other1] [nvarchar](50) NULL,
    [Other2] [nvarchar](50) NULL,
    [General1] [nvarchar](50) NULL,
    [General2] [nvarchar](50) NULL,
    [General3] [nvarchar](50) NULL,
    [General4] [nvarchar](50) NULL,
    [UOM] [nvarchar](50) NULL,
    [Qty_Pack] [numeric](18, 2) NULL,
    [Expiry_Flag] [nchar](10) NULL,
    [Expiry_Date] [datetime] NULL
)
GO

CREATE TABLE [dbo].[Z_Bulk_SMS](
    [Total] [numeric](18, 2) NULL,
    [Bulk_ID] [numeric](18, 0) NULL,
    [Trasaction_Date] [datetime] NULL,
    [Sender_ID] [nvarchar](50) NULL,
    [Mobile_Number] [nvarchar](50) NULL,
    [SMS_Body] [nvarchar](300) NULL,
    [Response_Code] [nvarchar](50) NULL,
    [Status] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Z_Clients](
    [Client_ID] [numeric](18, 0) NULL,
    [Name] [nvarchar](50) NULL,
    [account_balance] [numeric](18, 2) NULL,
    [mobile] [nvarchar](50) NULL,
    [email] [nvarchar](50) NULL,
    [address] [nvarchar](50) NULL,
    [Active_Date] [datetime] NULL,
    [total] [numeric](18, 2) NULL
)
GO

CREATE TABLE [dbo].[Z_Expenses](
    [E_ID] [numeric](18, 0) NULL,
    [Date] [datetime] NULL,
    [Amount] [numeric](18, 2) NULL,
    [Expense_Type] [nvarchar](50) NULL,
    [Remarks] [nvarchar](500) NULL,
    [Date_From] [datetime] NULL,
    [Date_To] [datetime] NULL,
    [Total] [numeric](18, 2) NULL
)
GO

CREATE TABLE [dbo].[Z_MO](
    [Entry_Date] [datetime] NULL,
    [Ref_Number] [numeric](18, 0) NULL,
    [Name] [nvarchar](50) NULL,
    [Mobile] [nvarchar](50) NULL,
    [Address] [nvarchar](50) NULL,
    [Product] [nvarchar](50) NULL,
    [Description] [nvarchar](550) NULL,
    [Price] [numeric](18, 2) NULL,
    [Total_Price] [nvarchar](50) NULL,
    [Type] [nvarchar](50) NULL,
    [C_ID] [nvarchar](50) NULL,
    [R_ID] [nvarchar](50) NULL,
    [Serial_Number] [nvarchar](50) NULL,
    [Image_DB] [image] NULL
)
GO

CREATE TABLE [dbo].[Z_Receipt](
    [Entry_Date] [datetime] NULL,
    [Value_Date] [datetime] NULL,
    [Invoice_Id] [numeric](18, 0) NULL,
    [Subtotal] [nvarchar](50) NULL,
    [Discount] [nvarchar](50) NULL,
    [Total] [numeric](18, 2) NULL,
    [C_ID] [numeric](18, 0) NULL,
    [Client_Name] [nvarchar](50) NULL,
    [MOF] [nvarchar](50) NULL,
    [Invoice_txt] [nvarchar](50) NULL,
    [Phone] [nvarchar](50) NULL,
    [Address] [nvarchar](50) NULL,
    [Total_LBP] [nvarchar](50) NULL,
    [O_ID] [nvarchar](50) NULL,
    [O_Date] [datetime] NULL,
    [Total_USd] [numeric](18, 2) NULL,
    [State_Tax] [numeric](18, 2) NULL,
    [Excise_Tax] [numeric](18, 2) NULL,
    [Additional_Tax] [numeric](18, 2) NULL,
    [Total_After_Tax] [numeric](18, 2) NULL,
    [Waiter] [nvarchar](50) NULL,
    [Client] [nvarchar](50) NULL,
    [I_ID] [numeric](18, 0) NULL,
    [Total_Tax] [numeric](18, 2) NULL,
    [T_C_ID] [nvarchar](50) NULL,
    [Before_Discount] [numeric](18, 2) NULL,
    [Discount_Amount] [numeric](18, 2) NULL,
    [Total_Before_Tax] [numeric](18, 2) NULL
)
GO

CREATE TABLE [dbo].[Z_Receipt_Details](
    [Description] [nvarchar](50) NULL,
    [Price] [numeric](18, 2) NULL,
    [Qty] [numeric](18, 2) NULL,
    [Total_Price] [numeric](18, 2) NULL,
    [Item_Discount] [numeric](18, 2) NULL,
    [Final_Price] [numeric](18, 2) NULL,
    [Barcode] [nvarchar](50) NULL,
    [Bank] [nvarchar](50) NULL,
    [Cash_Date] [datetime] NULL,
    [Cheque_Number] [numeric](18, 0) NULL,
    [Type] [nvarchar](50) NULL,
    [color] [nvarchar](50) NULL,
    [Size] [nvarchar](50) NULL,
    [Net_Amount] [numeric](18, 2) NULL,
    [Warehouse] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Z_Receivables](
    [Client] [nvarchar](50) NULL,
    [Receipt_Number] [numeric](18, 0) NULL,
    [Value_Date] [datetime] NULL,
    [Entry_Date] [datetime] NULL,
    [Amount_LBP] [numeric](18, 0) NULL,
    [Amount_USD] [numeric](18, 2) NULL,
    [Currency_Rate] [numeric](18, 2) NULL,
    [Payment_Type] [nvarchar](50) NULL,
    [Credit_Card_Type] [nvarchar](50) NULL,
    [Bank_Number] [nvarchar](50) NULL,
    [Bank] [nvarchar](50) NULL,
    [Cash_Date] [datetime] NULL,
    [Operation_Day] [datetime] NULL,
    [Order_ID] [numeric](18, 0) NULL,
    [Shift_ID] [numeric](18, 0) NULL,
    [Operator] [nvarchar](50) NULL,
    [USD_CASH] [nvarchar](50) NULL,
    [LBP_CASH] [nvarchar](50) NULL,
    [USD_VISA] [nvarchar](50) NULL,
    [LBP_VISA] [nvarchar](50) NULL,
    [USD_CHEQUE] [nvarchar](50) NULL,
    [LBP_CHEQUE] [nvarchar](50) NULL,
    [Total_Money] [numeric](18, 2) NULL
)
GO

CREATE TABLE [dbo].[Z_Sales_Report](
    [Total_Sales] [numeric](18, 2) NULL,
    [Total_Discounts] [numeric](18, 2) NULL,
    [Date_From] [datetime] NULL,
    [Date_To] [datetime] NULL,
    [Filter] [nvarchar](max) NULL
)
GO

CREATE TABLE [dbo].[Z_Sales_Report_Details](
    [I_ID] [nvarchar](50) NULL,
    [Date] [datetime] NULL,
    [O_ID] [numeric](18, 0) NULL,
    [Description] [nvarchar](max) NULL,
    [Price] [numeric](18, 2) NULL,
    [Qty] [numeric](18, 2) NULL,
    [Total_Price] [numeric](18, 2) NULL,
    [Item_Discount] [numeric](18, 2) NULL,
    [Final_Price] [numeric](18, 2) NULL,
    [Discount] [nvarchar](50) NULL,
    [After_Discount] [numeric](18, 2) NULL,
    [Discounted_Amount] [numeric](18, 2) NULL,
    [Type] [nvarchar](50) NULL,
    [Name] [nvarchar](50) NULL,
    [Employee] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Z_Server_Report](
    [Operation_Day] [datetime] NULL,
    [Order_ID] [numeric](18, 0) NULL,
    [Shift_ID] [numeric](18, 0) NULL,
    [Total_Collection] [numeric](18, 2) NULL,
    [Total_Collection_After_Tax] [numeric](18, 2) NULL,
    [I_ID] [numeric](18, 0) NULL,
    [O_ID] [numeric](18, 0) NULL,
    [Total] [numeric](18, 2) NULL
)
GO

CREATE TABLE [dbo].[Z_Statement](
    [Client_ID] [numeric](18, 0) NULL,
    [NAME] [nvarchar](50) NULL,
    [Account_Balance] [numeric](18, 2) NULL,
    [date_from] [datetime] NULL,
    [date_to] [datetime] NULL
)
GO

CREATE TABLE [dbo].[Z_Statement_Details](
    [Entry_Date] [datetime] NULL,
    [INV_REC] [nvarchar](50) NULL,
    [Debit] [nvarchar](50) NULL,
    [Credit] [nvarchar](50) NULL,
    [balance_before] [nvarchar](50) NULL,
    [balance_after] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Z_Stats](
    [Date_From] [datetime] NULL,
    [Date_To] [datetime] NULL,
    [Sales] [nvarchar](50) NULL,
    [Discount] [nvarchar](50) NULL,
    [Sales_Returns] [nvarchar](50) NULL,
    [Sales_After_Returns] [nvarchar](50) NULL,
    [Total_Cost] [nvarchar](50) NULL,
    [Revenue] [nvarchar](50) NULL,
    [Revenue_Perc] [nvarchar](50) NULL,
    [RV_Cash_LBP] [nvarchar](50) NULL,
    [RV_Cash_USD] [nvarchar](50) NULL,
    [RV_Credit_Card_LBP] [nvarchar](50) NULL,
    [RV_Credit_Card_USD] [nvarchar](50) NULL,
    [RV_Cheques_LBP] [nvarchar](50) NULL,
    [RV_Cheques_USD] [nvarchar](50) NULL,
    [PV_Cash_LBP] [nvarchar](50) NULL,
    [PV_Cash_USD] [nvarchar](50) NULL,
    [PV_Cheques_LBP] [nvarchar](50) NULL,
    [PV_Cheques_USD] [nvarchar](50) NULL,
    [Expenses_USD] [nvarchar](50) NULL,
    [Expenses_LBP] [nvarchar](50) NULL,
    [Purchases_USD] [nvarchar](50) NULL,
    [Purchases_LBP] [nvarchar](50) NULL,
    [Transfers] [nvarchar](50) NULL,
    [Adjust_Client_CR] [nvarchar](50) NULL,
    [Adjust_Client_DR] [nvarchar](50) NULL,
    [Adjust_Supplier_CR] [nvarchar](50) NULL,
    [Adjust_Supplier_DR] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Z_Stats_Appointment](
    [Total] [numeric](18, 2) NULL,
    [Month] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Z_Stats_Sales](
    [Total] [numeric](18, 2) NULL,
    [Month] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Z_Stats_Top_Clients](
    [Total] [numeric](18, 2) NULL,
    [Client] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Z_Stock](
    [Barcode] [nvarchar](50) NULL,
    [Description] [nvarchar](50) NULL,
    [Category] [nvarchar](50) NULL,
    [Color] [nvarchar](50) NULL,
    [Size] [nvarchar](50) NULL,
    [Choice] [nvarchar](50) NULL,
    [Qty] [numeric](18, 2) NULL
)
GO

-- Procedures and function created by hot fix 40 (Frm_LOGO.Hot_Fix_40.vb), in the form the hot fix leaves them:
-- GetAppByRoomID and DeleteAppointmentDetailByID as its later ALTER PROCEDURE gives them.

CREATE FUNCTION [dbo].[SplitString]
(
      @Input NVARCHAR(MAX),
      @Character CHAR(1)
)
RETURNS @Output TABLE (
      Item NVARCHAR(MAX)
)
AS
BEGIN
      DECLARE @StartIndex INT, @EndIndex INT

      SET @StartIndex = 1
      IF SUBSTRING(@Input, LEN(@Input) - 1, LEN(@Input)) <> @Character
      BEGIN
            SET @Input = @Input + @Character
      END

      WHILE CHARINDEX(@Character, @Input) > 0
      BEGIN
            SET @EndIndex = CHARINDEX(@Character, @Input)

            INSERT INTO @Output(Item)
            SELECT SUBSTRING(@Input, @StartIndex, @EndIndex - 1)

            SET @Input = SUBSTRING(@Input, @EndIndex + 1, LEN(@Input))
      END

      RETURN
END
GO

CREATE PROCEDURE [dbo].[UpdateAppointmentDetailByID](
	@App_Date DateTime=null,
	@AID int,
	@Service_ID decimal=0,
    @C_ID varchar(50)='',
    @Room_ID int=0,
    @Therapist_Id int=0
)
AS
BEGIN
	 Update Appointment_Details set App_Date=@App_Date,Service_ID=@Service_ID,C_ID=@C_ID,Room_ID=@Room_ID,Therapist_Id=@Therapist_Id
			where A_ID=@AID And Service_ID=@Service_ID
END
GO

CREATE PROCEDURE [dbo].[UpdateAppointmentByID](
@ID int,
 @AID int,
 @App_Date DateTime=null,
 @Entry_Date DateTime=null,
    @C_ID varchar(50)='',
    @Name varchar(50)='',
    @Room_ID int=0,
    @Room varchar(50)='',
    @Remarks varchar(Max)='',
    @Therapist_Id int=0,
    @StatusId int=0,
    @TypeId int=0,
    @PaymentTypeId int=0
)
AS
BEGIN
  Update Appointment set App_Date=@App_Date,Entry_Date=@Entry_Date,C_ID=@C_ID,[Name]=@Name,Room_ID=@Room_ID,Room=@Room,Remarks=@Remarks,Therapist_Id=@Therapist_Id,
       StatusId=@StatusId,TypeId=@TypeId,PaymentTypeId=@PaymentTypeId
   where A_ID=@AID and ID=@ID and ISNULL(Delete_Flag,'0')='0'
END
GO

CREATE PROCEDURE [dbo].[DeleteAppointmentDetailByID](
 @AID int ,
 @Ids varchar(max)
)
AS
BEGIN
   update Appointment_Details set Delete_Flag='1' where A_ID=@AID and ID Not In(select [item] from SplitString(@ids,','))
END
GO

CREATE procedure [dbo].[GetAppByRoomID](
@Room_ID decimal,
@AID int,
@App_Date varchar(50),
@Start_Time varchar(50),
@End_Time varchar(50)
)
As
Begin
 select * from Appointment
 where Room_ID=@Room_ID and A_ID<>@AID
 and IsNull(Delete_Flag,'0')='0'
 and cast(App_Date as date)= cast(@App_Date as date)
 and 1= case when (CAST(App_Date AS TIME) BETWEEN cast(@Start_Time as TIME) AND cast(@End_Time as TIME) and CONVERT(varchar, CAST(App_Date AS TIME),8)<>CONVERT(varchar, @Start_Time,8) and CONVERT(varchar, CAST(App_Date AS TIME),8)<>CONVERT(varchar, @End_Time,8) or
     CAST(Entry_Date AS TIME) BETWEEN cast(@Start_Time as TIME) AND cast(@End_Time as TIME)) and CONVERT(varchar, CAST(Entry_Date AS TIME),8)<>CONVERT(varchar, @Start_Time,8) and CONVERT(varchar, CAST(Entry_Date AS TIME),8)<>CONVERT(varchar, @End_Time,8)
then 1
  when (CONVERT(varchar, CAST(App_Date AS TIME),8)=CONVERT(varchar, @Start_Time,8) or CONVERT(varchar, CAST(Entry_Date AS TIME),8)=CONVERT(varchar, @Start_Time,8)) and (CONVERT(varchar, CAST(App_Date AS TIME),8)=CONVERT(varchar, @End_Time,8) or CONVERT(varchar, CAST(Entry_Date AS TIME),8)=CONVERT(varchar, @End_Time,8)) then 1
  when (CONVERT(varchar, CAST(App_Date AS TIME),8)>CONVERT(varchar, @Start_Time,8) or CONVERT(varchar, CAST(Entry_Date AS TIME),8)>CONVERT(varchar, @Start_Time,8)) and (CONVERT(varchar, CAST(App_Date AS TIME),8)<CONVERT(varchar, @End_Time,8) or CONVERT(varchar, CAST(Entry_Date AS TIME),8)<CONVERT(varchar, @End_Time,8)) then 1
  else 0 end
End
GO

Create Procedure [dbo].[GetDetailsByID](@AID int,@ServiceID varchar(50))
 As
 Begin
 select * from Appointment_Details where A_ID=@AID and Service_ID=@ServiceID
 End
GO

CREATE Procedure [dbo].[GetTherapistByShowOrder]
 As
 Begin
 select * from Setup_Therapists where IsNull(Show_Flag,0)=1 and ISNULL(Delete_Flag,0)=0
 order by Order_Flag asc
 End
GO

CREATE Procedure [dbo].[SearchClients](
@name nvarchar(50)='',
@mobile nvarchar(50)='',
@remarks nvarchar(50)='',
@code nvarchar(50)=''
)
As
Begin
 declare @query nvarchar(max)=N'select * from Clients'
 If	@name<>''
 begin
 set @query = @query + ' where Name like ''%''+@name+''%'''
 end

 If	@mobile<>''
 begin
 set @query = @query + case when @name<>'' then ' or Mobile like ''%''+@mobile+''%''' else ' where Mobile like ''%''+@mobile+''%''' end
 end

 If	@remarks<>''
 begin
 set @query = @query + case when @name<>'' or @mobile<>'' then ' or Remarks like ''%''+@remarks+''%''' else ' where Remarks like ''%''+@remarks+''%''' end
 end

 If	@code<>''
 begin
 set @query = @query + case when @name<>'' or @mobile<>'' or @remarks<>'' then ' or Code like ''%''+@code+''%''' else ' where Code like ''%''+@code+''%''' end
 end

If CHARINDEX('like',@query) > 0
begin
   set @query=@query +' and delete_Flag=''0'''
end
else
begin
    set @query=@query +' where delete_Flag=''0'''
end

 print @query
 EXECUTE sp_executesql @query, N'@name nvarchar(50),@mobile nvarchar(50),@remarks nvarchar(50),@code nvarchar(50)', @name, @mobile, @remarks, @code
End
GO

CREATE Procedure [dbo].[DeleteAppointmentByID](@AID int)
As
Begin
   Update Appointment set Delete_Flag='1',Delete_Date=GETDATE() where A_ID=@AID
End
GO

-- Called by DataSet1 AppointmentTableAdapter.GetAppByRoomID_New (Frm_Appointments_Manager_Details.CheckRoomReservation),
-- which counts the rows returned: the other live appointments of the room on @App_Date whose time span
-- (App_Date start .. Entry_Date end) overlaps @Start_Time .. @End_Time. Same parameters and result rows as GetAppByRoomID.
CREATE PROCEDURE [dbo].[GetAppByRoomID_New](
@Room_ID decimal,
@AID int,
@App_Date varchar(50),
@Start_Time varchar(50),
@End_Time varchar(50)
)
AS
BEGIN
 select * from Appointment
 where Room_ID=@Room_ID and A_ID<>@AID
 and IsNull(Delete_Flag,'0')='0'
 and cast(App_Date as date)= cast(@App_Date as date)
 and CAST(App_Date AS TIME) < cast(@End_Time as TIME)
 and CAST(Entry_Date AS TIME) > cast(@Start_Time as TIME)
END
GO

-- Called by DataSet2 ClientsTableAdapter.FillBy (fills DataSet2.ClientsDataTable from Clients.*).
-- Same parameters and criteria as SearchClients: clients whose Name, Mobile, Remarks or Code contains the
-- given non-empty texts (any of them), or every client when all four are empty; deleted clients left out.
CREATE PROCEDURE [dbo].[SearchClients_New](
@name nvarchar(50)='',
@mobile nvarchar(50)='',
@remarks nvarchar(50)='',
@code nvarchar(50)=''
)
AS
BEGIN
 select * from Clients
 where delete_Flag='0'
 and ((@name='' and @mobile='' and @remarks='' and @code='')
  or (@name<>'' and Name like '%'+@name+'%')
  or (@mobile<>'' and Mobile like '%'+@mobile+'%')
  or (@remarks<>'' and Remarks like '%'+@remarks+'%')
  or (@code<>'' and Code like '%'+@code+'%'))
END
GO

-- ============================== Rows ==============================
-- DB_Version: the rows Frm_LOGO writes after each Execute_HF_n (HF_ID 86 is what Execute_HF_8 writes),
-- so "Select HF_ID ... order by HF_ID Desc" finds no pending hot fix.

INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'1.15.0', 1)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'1.15.1', 2)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'1.16.0', 3)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'1.16.2', 4)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'1.17.0', 5)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'2.0.0', 6)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'2.1.0', 7)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'2.2.0', 86)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'3.0.0', 9)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'3.2.0', 10)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'3.3.0', 11)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'3.4.0', 12)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'4.0.0', 13)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'4.1.0', 14)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'4.2.0', 15)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'4.3.0', 16)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'4.4.0', 17)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'4.5.0', 18)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'4.6.0', 19)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'4.9.0', 20)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 21)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 22)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'5.1.0', 23)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'5.2.0', 24)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'5.3.0', 25)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'5.4.0', 27)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'5.6.0', 28)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'5.7.1', 29)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'5.7.2', 30)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'5.7.3', 31)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'5.7.4', 32)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'5.7.6', 33)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'5.7.7', 34)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'5.8.0', 35)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'5.9.0', 36)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'5.9.1', 37)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'5.9.2', 38)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'5.9.3', 39)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'6.0.0', 40)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'6.0.1', 41)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'6.0.2', 42)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'6.0.3', 43)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'6.1.0', 44)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'6.1.2', 45)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'6.2.0', 46)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'6.2.1', 47)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'6.2.3', 48)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'6.4.0', 49)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'6.5.0', 50)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'6.5.0', 51)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'6.5.0', 52)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'6.6.4', 53)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'6.6.5', 54)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'6.6.5', 55)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'6.6.5', 56)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'6.6.6', 57)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'6.6.7', 58)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'6.6.7', 59)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'6.6.7', 60)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'6.6.8', 61)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'6.6.9', 62)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'7.0.0', 63)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'7.0.0', 64)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'7.0.1', 65)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'6.1.1', 66)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'6.1.1', 67)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'7.0.3', 68)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'7.1.0', 69)
INSERT INTO [dbo].[DB_Version] ([Entry_Date], [DB_Version], [HF_ID]) VALUES ('2024-10-15T00:00:00', N'7.1.4', 70)
GO

-- HF_LOG: one row per hot-fix step as Frm_LOGO logs it (HF_ID 1..70). Steps that fail on SQL Server too are logged
-- 'FAILURE': re-adding a column or procedure an earlier step already made, HF9's Consignment_Order_Main (Modified_By twice),
-- HF24's second OMT_Details, HF26's Setup_Expenses (the table is Setup_Expense), HF57's Setup_Warehouse (typo).
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.15.0', 1, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.15.0', 1, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.15.0', 1, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.15.0', 1, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.15.0', 1, 5, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.15.0', 1, 6, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.15.0', 1, 7, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.15.0', 1, 8, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.15.0', 1, 9, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.15.0', 1, 10, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.15.0', 1, 11, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.15.0', 1, 12, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.15.0', 1, 13, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.15.0', 1, 14, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.15.0', 1, 15, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.15.0', 1, 16, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.15.0', 1, 17, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.15.0', 1, 18, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.15.0', 1, 19, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.15.0', 1, 20, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.15.0', 1, 21, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.15.0', 1, 22, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.15.0', 1, 23, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.15.0', 1, 24, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.15.1', 2, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.16.0', 3, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.16.0', 3, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.16.2', 4, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.16.2', 4, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.16.2', 4, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.17.0', 5, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.17.0', 5, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.17.0', 5, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.17.0', 5, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.17.0', 5, 5, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.17.0', 5, 6, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'1.17.0', 5, 7, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'2.0.0', 6, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'2.0.0', 6, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'2.1.0', 7, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'2.1.0', 7, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'2.1.0', 7, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'2.1.0', 7, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'2.1.0', 7, 5, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'2.1.0', 7, 6, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'2.1.0', 7, 7, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'2.1.0', 7, 8, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'2.1.0', 7, 9, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'2.2.0', 8, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'2.2.0', 8, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'2.2.0', 8, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'2.2.0', 8, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'2.2.0', 8, 5, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'2.2.0', 8, 6, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'2.2.0', 8, 7, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'2.2.0', 8, 8, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'2.2.0', 8, 9, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'2.2.0', 8, 10, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'2.2.0', 8, 11, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'2.2.0', 8, 12, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'2.2.0', 8, 13, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'2.2.0', 8, 14, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'2.2.0', 8, 15, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'3.0.0', 9, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'3.0.0', 9, 2, N'FAILURE')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'3.0.0', 9, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'3.0.0', 9, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'3.0.0', 9, 5, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'3.2.0', 10, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'3.2.0', 10, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'3.2.0', 10, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'3.2.0', 10, 5, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'3.2.0', 10, 5, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'3.2.0', 10, 6, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'3.2.0', 10, 7, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'3.3.0', 11, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.0.0', 13, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.0.0', 13, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.0.0', 13, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.0.0', 13, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.0.0', 13, 5, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.0.0', 13, 6, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.0.0', 13, 7, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.0.0', 13, 8, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.0.0', 13, 9, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.1.0', 14, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.2.0', 15, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.2.0', 15, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.2.0', 15, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.3.0', 16, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.3.0', 16, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.3.0', 16, 3, N'FAILURE')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.3.0', 16, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.4.0', 17, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.4.0', 17, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.4.0', 17, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.4.0', 17, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.4.0', 17, 5, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.4.0', 17, 6, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.4.0', 17, 7, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.4.0', 17, 8, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.4.0', 17, 9, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.4.0', 17, 10, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.4.0', 17, 11, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.4.0', 17, 12, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.4.0', 17, 13, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.5.0', 18, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.5.0', 18, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.5.0', 18, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.6.0', 19, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.9.0', 20, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'4.9.0', 20, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 21, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 21, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 21, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 21, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 21, 5, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 21, 6, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 21, 7, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 21, 8, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 21, 9, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 21, 10, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 21, 11, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 21, 12, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 21, 13, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 21, 14, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 21, 15, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 21, 16, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 21, 17, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 21, 18, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 21, 19, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 21, 20, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 21, 21, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 21, 21, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 21, 21, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 21, 22, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 22, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 22, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 22, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 22, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 22, 5, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 22, 6, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 22, 7, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 22, 8, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 22, 9, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 22, 10, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 22, 11, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 22, 12, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 22, 13, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.0.0', 22, 14, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.1.0', 23, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.1.0', 23, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.2.0', 24, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.2.0', 24, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.2.0', 24, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.2.0', 24, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.2.0', 24, 5, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.2.0', 24, 6, N'FAILURE')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.2.0', 24, 7, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.2.0', 24, 8, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.2.0', 24, 8, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.2.0', 24, 10, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.0', 25, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.0', 25, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.0', 25, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.0', 25, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.0', 25, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.0', 25, 5, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.0', 25, 6, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.0', 25, 7, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.0', 25, 8, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.0', 25, 9, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.0', 25, 10, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 5, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 6, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 7, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 8, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 9, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 10, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 11, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 12, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 13, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 13, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 14, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 14, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 15, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 16, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 17, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 18, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 19, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 20, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 21, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 22, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 23, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 24, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 25, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 26, N'FAILURE')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 26, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 26, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 26, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 26, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 26, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 26, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 26, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 26, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.3.1', 26, 26, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.4.0', 27, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.4.0', 27, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.4.0', 27, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.4.0', 27, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.4.0', 27, 5, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.4.0', 27, 6, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.4.0', 27, 7, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.4.0', 27, 8, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.4.0', 27, 9, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.4.0', 27, 10, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.4.0', 27, 11, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.4.0', 27, 12, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.4.0', 27, 13, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.6.0', 28, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.6.0', 28, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.7.1', 29, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.7.1', 29, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.7.1', 29, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.7.1', 29, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.7.2', 30, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.7.3', 31, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.7.3', 31, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.7.4', 32, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.7.4', 32, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.7.4', 32, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.7.4', 32, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.7.6', 33, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.7.6', 33, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.7.7', 34, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.7.7', 34, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.7.6', 33, 2, N'FAILURE')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.8.0', 35, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.8.0', 35, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.8.0', 35, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.8.0', 35, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.9.0', 36, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.9.0', 36, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.9.0', 36, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.9.0', 36, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.9.1', 37, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.9.1', 37, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.9.2', 38, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.9.2', 38, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.9.2', 38, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.9.3', 39, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.9.3', 39, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'5.9.3', 39, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.0.0', 40, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.0.0', 40, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.0.0', 40, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.0.0', 40, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.0.0', 40, 5, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.0.0', 40, 6, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.0.0', 40, 7, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.0.0', 40, 8, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.0.0', 40, 9, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.0.0', 40, 10, N'FAILURE')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.0.0', 40, 11, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.0.0', 40, 12, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.0.0', 40, 13, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.0.0', 40, 14, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.0.0', 40, 15, N'FAILURE')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.0.0', 40, 16, N'FAILURE')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.0.0', 40, 17, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.0.0', 40, 18, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.0.0', 40, 19, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.0.0', 40, 20, N'FAILURE')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.0.0', 40, 21, N'FAILURE')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.0.0', 40, 22, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.0.0', 40, 23, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.0.1', 41, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.0.1', 41, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.0.2', 42, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.0.3', 43, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.1.0', 44, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.1.0', 44, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.1.0', 44, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.1.2', 45, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.1.2', 45, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.1.2', 45, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.1.2', 45, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.2.0', 46, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.2.1', 47, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.2.3', 48, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.2.3', 48, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.2.3', 48, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.2.3', 48, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.2.3', 48, 5, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.2.3', 48, 6, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.2.3', 48, 7, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.2.3', 48, 8, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.2.3', 48, 9, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.4.0', 49, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.4.0', 49, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.5.0', 50, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.5.0', 50, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.5.0', 50, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.5.0', 50, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.5.0', 50, 5, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.5.0', 51, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.5.0', 51, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.5.0', 52, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.5.0', 52, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.4', 53, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.4', 53, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.4', 53, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.4', 53, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.5', 54, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.5', 54, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.5', 54, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.5', 54, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.5', 54, 5, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.5', 55, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.5', 55, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.5', 55, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.5', 55, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.5', 55, 5, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.5', 56, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.5', 56, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.5', 56, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.5', 56, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.5', 56, 5, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.5', 56, 5, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.6', 57, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.6', 57, 2, N'FAILURE')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.6', 57, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.6', 57, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.6', 57, 5, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.6', 57, 6, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.6', 57, 7, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.7', 58, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.7', 58, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.7', 58, 3, N'FAILURE')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.7', 59, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.7', 59, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.7', 59, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.7', 60, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.7', 60, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.7', 60, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.7', 60, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.7', 60, 5, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.8', 61, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.8', 61, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.8', 61, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.8', 61, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.9', 62, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'6.6.9', 62, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'7.0.0', 63, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'7.0.0', 64, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'7.0.0', 65, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'7.0.1', 65, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'7.0.1', 65, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'7.0.1', 65, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'7.0.1', 65, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'7.0.1', 65, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'7.0.1', 65, 5, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'7.0.1', 65, 6, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'7.0.1', 67, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'7.0.1', 67, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'7.0.1', 67, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'7.0.1', 67, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'7.0.3', 68, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'7.0.3', 69, 1, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'7.0.3', 69, 2, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'7.0.3', 69, 3, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'7.0.3', 69, 4, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'7.1.0', 69, 5, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'7.1.0', 69, 5, N'Ok')
INSERT INTO [dbo].[HF_LOG] ([Entry_Date], [DB_Version], [HF_ID], [HF_SUB_ID], [Status]) VALUES ('2024-10-15T00:00:00', N'7.1.4', 70, 1, N'Ok')
GO

-- TJS_Config: the row hot fix 50 inserts (ID 2), with the values hot fixes 51-66 give its columns.
-- Frm_Main_Load reads the first row (no WHERE); Frm_Admin_Portal and DRASATEC_Maintenance update it.
SET IDENTITY_INSERT [dbo].[TJS_Config] ON
INSERT [dbo].[TJS_Config] ([ID], [Allow_Discount_Per_Item], [Return_Order_Access], [Prices_TTC_Flag], [Move_CheckIN_Appt], [Default_Sales_Source], [Extra_Therapist], [Disable_Appointment_Service_List], [Sales_Archive_Query], [Service_Print_Count], [Invoice_Print_Count], [Application_Update_Location], [Dynamic_Print_Layouts]) VALUES (CAST(2 AS Numeric(18, 0)), N'1         ', N'1         ', '1', '0', N'Showroom', '0', '0', N'', '1', '2', N'C:\Backoffice\Automated_Update\Automated_Update.exe', '0')
SET IDENTITY_INSERT [dbo].[TJS_Config] OFF
GO

-- TJS_Layout_Config: the three templates hot fix 69 inserts (Frm_Main.loadTemplatecombo, Load_TJS_Layout_Config; users default to ID 2).
SET IDENTITY_INSERT [dbo].[TJS_Layout_Config] ON 
INSERT [dbo].[TJS_Layout_Config] ([ID], [Template_Name], [Entry_Date], [Last_Modified], [Created_By], [Modified_By], [Counter], [Delete_Flag], [Delete_Date], [Delete_User], [Bts_CB_Font], [Bts_CB_Bold], [Bts_CB_Italic], [Bts_CB_Font_Size], [Bts_CB_ForeColor], [Bts_CB_BackColor], [L_RB_Font], [L_RB_Bold], [L_RB_Italic], [L_RB_Font_Size], [L_RB_ForeColor], [L_RB_BackColor], [T_Font], [T_Bold], [T_Italic], [T_Font_Size], [T_ForeColor], [T_BackColor], [M_Font], [M_Bold], [M_Italic], [M_Font_Size], [M_ForeColor], [M_BackColor], [Frm_BackColor]) VALUES (CAST(1 AS Numeric(18, 0)), N'Traditional', CAST(N'2024-10-15T10:29:59.000' AS DateTime), CAST(N'2024-10-15T12:46:06.000' AS DateTime), N'SUPPORT', N'SUPPORT', N'Support', N'0         ', NULL, NULL, N'Gotham Bold', N'0         ', N'0         ', N'9         ', N'fffff8f8', N'ffdd0000', N'Arial', N'0         ', N'0         ', N'9         ', N'000000', N'fffff8f8', N'Gotham Bold', N'0         ', N'0         ', N'10        ', N'000000', N'fffff8f8', N'Gotham Bold', N'0         ', N'0         ', N'15        ', N'000000', N'0', N'fffff8f8')
INSERT [dbo].[TJS_Layout_Config] ([ID], [Template_Name], [Entry_Date], [Last_Modified], [Created_By], [Modified_By], [Counter], [Delete_Flag], [Delete_Date], [Delete_User], [Bts_CB_Font], [Bts_CB_Bold], [Bts_CB_Italic], [Bts_CB_Font_Size], [Bts_CB_ForeColor], [Bts_CB_BackColor], [L_RB_Font], [L_RB_Bold], [L_RB_Italic], [L_RB_Font_Size], [L_RB_ForeColor], [L_RB_BackColor], [T_Font], [T_Bold], [T_Italic], [T_Font_Size], [T_ForeColor], [T_BackColor], [M_Font], [M_Bold], [M_Italic], [M_Font_Size], [M_ForeColor], [M_BackColor], [Frm_BackColor]) VALUES (CAST(2 AS Numeric(18, 0)), N'Lite', CAST(N'2024-10-15T10:29:59.000' AS DateTime), CAST(N'2024-10-15T12:19:30.000' AS DateTime), N'SUPPORT', N'SUPPORT', N'Support', N'0         ', NULL, NULL, N'Arial', N'0         ', N'0         ', N'8         ', N'fffff8f8', N'ff888888', N'Arial', N'0         ', N'0         ', N'8         ', N'000000', N'fffff8f8', N'Arial', N'0         ', N'0         ', N'8         ', N'000000', N'fffff8f8', N'Dubai Light', N'0         ', N'0         ', N'10        ', N'000000', N'0', N'fffff8f8')
INSERT [dbo].[TJS_Layout_Config] ([ID], [Template_Name], [Entry_Date], [Last_Modified], [Created_By], [Modified_By], [Counter], [Delete_Flag], [Delete_Date], [Delete_User], [Bts_CB_Font], [Bts_CB_Bold], [Bts_CB_Italic], [Bts_CB_Font_Size], [Bts_CB_ForeColor], [Bts_CB_BackColor], [L_RB_Font], [L_RB_Bold], [L_RB_Italic], [L_RB_Font_Size], [L_RB_ForeColor], [L_RB_BackColor], [T_Font], [T_Bold], [T_Italic], [T_Font_Size], [T_ForeColor], [T_BackColor], [M_Font], [M_Bold], [M_Italic], [M_Font_Size], [M_ForeColor], [M_BackColor], [Frm_BackColor]) VALUES (CAST(3 AS Numeric(18, 0)), N'Dark', CAST(N'2024-10-15T10:29:59.000' AS DateTime), CAST(N'2024-10-15T12:31:30.000' AS DateTime), N'SUPPORT', N'SUPPORT', N'Support', N'0         ', NULL, NULL, N'Arial', N'0         ', N'0         ', N'8         ', N'000000', N'ffd4d4d4', N'Arial', N'0         ', N'0         ', N'8         ', N'FFFFFF', N'808080', N'Arial', N'0         ', N'0         ', N'8         ', N'FFFFFF', N'808080', N'Dubai Light', N'0         ', N'0         ', N'10        ', N'ff000000', N'808080', N'808080')
SET IDENTITY_INSERT [dbo].[TJS_Layout_Config] OFF
GO

-- Setup_Crystal_Reports: the seven counter rows hot fix 57 inserts (read by Frm_Main_Load for the dynamic print layouts).
SET IDENTITY_INSERT [dbo].[Setup_Crystal_Reports] ON 
INSERT [dbo].[Setup_Crystal_Reports] ([ID], [Counter], [Location], [Invoice], [Certificate], [Certificate2], [Client_RV_995], [Client_RV], [Gift_Voucher], [Supplier_PV], [Client_PV], [Client_Details], [Expense_PV], [Inventory_Catalog], [Inventory_Catalog_Images], [Inventory_Catalog_WS], [Inventory_Catalog_NO_Price], [Inventory_Catalog_Customs], [Inventory_Catalog_Lite], [Inventory], [Gems_Inventory], [Gems_Catalog], [Clients], [Client_Statement], [Client_Statement_995], [Supplier_Statement], [Suppliers], [Consignment_Inventory], [Consignment], [PO_Gold], [PO_Gems], [PO_Diamonds], [WholeSale], [WholeSales_Detailed_Report], [Transfer_To_Branch], [Transfer_To_Branch_Gems], [Sales_Report], [Expense_Report], [Quotation], [Production_Order], [Gold_Purchase], [Return_Order], [Item_Data_Sheet], [Manufacturing_Giving_Slip], [MO], [SO], [Other_Accounts], [Payroll], [Services_Report], [Adjustments], [Funds_Statement], [Cash_Report], [Bank_History]) VALUES (CAST(1 AS Numeric(18, 0)), N'Counter1', N'C:\Backoffice\Crystal_Reports\Dynamic_Reports\', N'CR_Invoice.rpt', N'CR_Certificate.rpt', N'CR_Certificate2.rpt', N'CR_Client_RV_995.rpt', N'CR_Client_RV.rpt', N'CR_Gift_Voucher.rpt', N'CR_Supplier_PV.rpt', N'CR_Client_PV.rpt', N'CR_Client_Details.rpt', N'CR_Expense_PV.rpt', N'CR_Inventory_Catalog.rpt', N'CR_Inventory_Catalog_Images.rpt', N'CR_Inventory_Catalog_WS.rpt', N'CR_Inventory_Catalog_No_Price.rpt', N'CR_Inventory_Catalog_Customs.rpt', N'CR_Catalog_Lite.rpt', N'CR_Inventory.rpt', N'CR_Gems_Inventory.rpt', N'CR_Gems_Inventory_Catalog.rpt', N'CR_Clients.rpt', N'CR_Client_Statement.rpt', N'CR_Client_Statement_995.rpt', N'CR_Supplier_Statement.rpt', N'CR_Suppliers.rpt', N'CR_Consignment_Inventory.rpt', N'CR_Consignment.rpt', N'CR_PO_GOLD.rpt', N'CR_PO_Gems.rpt', N'CR_PO_Diamonds.rpt', N'CR_WholeSale.rpt', N'CR_WholeSales_Detailed_Report.rpt', N'CR_Transfer_Between_Branches.rpt', N'CR_Transfer_To_Branch_Gems.rpt', N'CR_Sales_Report.rpt', N'CR_Expenses.rpt', N'CR_Quotation.rpt', N'CR_Production_Order.rpt', N'CR_Gold_Purchase.rpt', N'CR_Sales_Return.rpt', N'CR_Item_Data_Sheet.rpt', N'CR_Manufacturing_Giving_Slip.rpt', N'CR_MO.rpt', N'CR_SO.rpt', N'CR_Other_Accounts.rpt', N'CR_Payroll.rpt', N'CR_Services_Report.rpt', N'CR_Adjustments.rpt', N'CR_Fund_Statement.rpt', N'CR_Cash_Report.rpt', N'CR_Bank_History.rpt')
INSERT [dbo].[Setup_Crystal_Reports] ([ID], [Counter], [Location], [Invoice], [Certificate], [Certificate2], [Client_RV_995], [Client_RV], [Gift_Voucher], [Supplier_PV], [Client_PV], [Client_Details], [Expense_PV], [Inventory_Catalog], [Inventory_Catalog_Images], [Inventory_Catalog_WS], [Inventory_Catalog_NO_Price], [Inventory_Catalog_Customs], [Inventory_Catalog_Lite], [Inventory], [Gems_Inventory], [Gems_Catalog], [Clients], [Client_Statement], [Client_Statement_995], [Supplier_Statement], [Suppliers], [Consignment_Inventory], [Consignment], [PO_Gold], [PO_Gems], [PO_Diamonds], [WholeSale], [WholeSales_Detailed_Report], [Transfer_To_Branch], [Transfer_To_Branch_Gems], [Sales_Report], [Expense_Report], [Quotation], [Production_Order], [Gold_Purchase], [Return_Order], [Item_Data_Sheet], [Manufacturing_Giving_Slip], [MO], [SO], [Other_Accounts], [Payroll], [Services_Report], [Adjustments], [Funds_Statement], [Cash_Report], [Bank_History]) VALUES (CAST(2 AS Numeric(18, 0)), N'Counter2', N'C:\Backoffice\Crystal_Reports\Dynamic_Reports\', N'CR_Invoice.rpt', N'CR_Certificate.rpt', N'CR_Certificate2.rpt', N'CR_Client_RV_995.rpt', N'CR_Client_RV.rpt', N'CR_Gift_Voucher.rpt', N'CR_Supplier_PV.rpt', N'CR_Client_PV.rpt', N'CR_Client_Details.rpt', N'CR_Expense_PV.rpt', N'CR_Inventory_Catalog.rpt', N'CR_Inventory_Catalog_Images.rpt', N'CR_Inventory_Catalog_WS.rpt', N'CR_Inventory_Catalog_No_Price.rpt', N'CR_Inventory_Catalog_Customs.rpt', N'CR_Catalog_Lite.rpt', N'CR_Inventory.rpt', N'CR_Gems_Inventory.rpt', N'CR_Gems_Inventory_Catalog.rpt', N'CR_Clients.rpt', N'CR_Client_Statement.rpt', N'CR_Client_Statement_995.rpt', N'CR_Supplier_Statement.rpt', N'CR_Suppliers.rpt', N'CR_Consignment_Inventory.rpt', N'CR_Consignment.rpt', N'CR_PO_GOLD.rpt', N'CR_PO_Gems.rpt', N'CR_PO_Diamonds.rpt', N'CR_WholeSale.rpt', N'CR_WholeSales_Detailed_Report.rpt', N'CR_Transfer_Between_Branches.rpt', N'CR_Transfer_To_Branch_Gems.rpt', N'CR_Sales_Report.rpt', N'CR_Expenses.rpt', N'CR_Quotation.rpt', N'CR_Production_Order.rpt', N'CR_Gold_Purchase.rpt', N'CR_Sales_Return.rpt', N'CR_Item_Data_Sheet.rpt', N'CR_Manufacturing_Giving_Slip.rpt', N'CR_MO.rpt', N'CR_SO.rpt', N'CR_Other_Accounts.rpt', N'CR_Payroll.rpt', N'CR_Services_Report.rpt', N'CR_Adjustments.rpt', N'CR_Fund_Statement.rpt', N'CR_Cash_Report.rpt', N'CR_Bank_History.rpt')
INSERT [dbo].[Setup_Crystal_Reports] ([ID], [Counter], [Location], [Invoice], [Certificate], [Certificate2], [Client_RV_995], [Client_RV], [Gift_Voucher], [Supplier_PV], [Client_PV], [Client_Details], [Expense_PV], [Inventory_Catalog], [Inventory_Catalog_Images], [Inventory_Catalog_WS], [Inventory_Catalog_NO_Price], [Inventory_Catalog_Customs], [Inventory_Catalog_Lite], [Inventory], [Gems_Inventory], [Gems_Catalog], [Clients], [Client_Statement], [Client_Statement_995], [Supplier_Statement], [Suppliers], [Consignment_Inventory], [Consignment], [PO_Gold], [PO_Gems], [PO_Diamonds], [WholeSale], [WholeSales_Detailed_Report], [Transfer_To_Branch], [Transfer_To_Branch_Gems], [Sales_Report], [Expense_Report], [Quotation], [Production_Order], [Gold_Purchase], [Return_Order], [Item_Data_Sheet], [Manufacturing_Giving_Slip], [MO], [SO], [Other_Accounts], [Payroll], [Services_Report], [Adjustments], [Funds_Statement], [Cash_Report], [Bank_History]) VALUES (CAST(3 AS Numeric(18, 0)), N'Counter3', N'C:\Backoffice\Crystal_Reports\Dynamic_Reports\', N'CR_Invoice.rpt', N'CR_Certificate.rpt', N'CR_Certificate2.rpt', N'CR_Client_RV_995.rpt', N'CR_Client_RV.rpt', N'CR_Gift_Voucher.rpt', N'CR_Supplier_PV.rpt', N'CR_Client_PV.rpt', N'CR_Client_Details.rpt', N'CR_Expense_PV.rpt', N'CR_Inventory_Catalog.rpt', N'CR_Inventory_Catalog_Images.rpt', N'CR_Inventory_Catalog_WS.rpt', N'CR_Inventory_Catalog_No_Price.rpt', N'CR_Inventory_Catalog_Customs.rpt', N'CR_Catalog_Lite.rpt', N'CR_Inventory.rpt', N'CR_Gems_Inventory.rpt', N'CR_Gems_Inventory_Catalog.rpt', N'CR_Clients.rpt', N'CR_Client_Statement.rpt', N'CR_Client_Statement_995.rpt', N'CR_Supplier_Statement.rpt', N'CR_Suppliers.rpt', N'CR_Consignment_Inventory.rpt', N'CR_Consignment.rpt', N'CR_PO_GOLD.rpt', N'CR_PO_Gems.rpt', N'CR_PO_Diamonds.rpt', N'CR_WholeSale.rpt', N'CR_WholeSales_Detailed_Report.rpt', N'CR_Transfer_Between_Branches.rpt', N'CR_Transfer_To_Branch_Gems.rpt', N'CR_Sales_Report.rpt', N'CR_Expenses.rpt', N'CR_Quotation.rpt', N'CR_Production_Order.rpt', N'CR_Gold_Purchase.rpt', N'CR_Sales_Return.rpt', N'CR_Item_Data_Sheet.rpt', N'CR_Manufacturing_Giving_Slip.rpt', N'CR_MO.rpt', N'CR_SO.rpt', N'CR_Other_Accounts.rpt', N'CR_Payroll.rpt', N'CR_Services_Report.rpt', N'CR_Adjustments.rpt', N'CR_Fund_Statement.rpt', N'CR_Cash_Report.rpt', N'CR_Bank_History.rpt')
INSERT [dbo].[Setup_Crystal_Reports] ([ID], [Counter], [Location], [Invoice], [Certificate], [Certificate2], [Client_RV_995], [Client_RV], [Gift_Voucher], [Supplier_PV], [Client_PV], [Client_Details], [Expense_PV], [Inventory_Catalog], [Inventory_Catalog_Images], [Inventory_Catalog_WS], [Inventory_Catalog_NO_Price], [Inventory_Catalog_Customs], [Inventory_Catalog_Lite], [Inventory], [Gems_Inventory], [Gems_Catalog], [Clients], [Client_Statement], [Client_Statement_995], [Supplier_Statement], [Suppliers], [Consignment_Inventory], [Consignment], [PO_Gold], [PO_Gems], [PO_Diamonds], [WholeSale], [WholeSales_Detailed_Report], [Transfer_To_Branch], [Transfer_To_Branch_Gems], [Sales_Report], [Expense_Report], [Quotation], [Production_Order], [Gold_Purchase], [Return_Order], [Item_Data_Sheet], [Manufacturing_Giving_Slip], [MO], [SO], [Other_Accounts], [Payroll], [Services_Report], [Adjustments], [Funds_Statement], [Cash_Report], [Bank_History]) VALUES (CAST(4 AS Numeric(18, 0)), N'Counter4', N'C:\Backoffice\Crystal_Reports\Dynamic_Reports\', N'CR_Invoice.rpt', N'CR_Certificate.rpt', N'CR_Certificate2.rpt', N'CR_Client_RV_995.rpt', N'CR_Client_RV.rpt', N'CR_Gift_Voucher.rpt', N'CR_Supplier_PV.rpt', N'CR_Client_PV.rpt', N'CR_Client_Details.rpt', N'CR_Expense_PV.rpt', N'CR_Inventory_Catalog.rpt', N'CR_Inventory_Catalog_Images.rpt', N'CR_Inventory_Catalog_WS.rpt', N'CR_Inventory_Catalog_No_Price.rpt', N'CR_Inventory_Catalog_Customs.rpt', N'CR_Catalog_Lite.rpt', N'CR_Inventory.rpt', N'CR_Gems_Inventory.rpt', N'CR_Gems_Inventory_Catalog.rpt', N'CR_Clients.rpt', N'CR_Client_Statement.rpt', N'CR_Client_Statement_995.rpt', N'CR_Supplier_Statement.rpt', N'CR_Suppliers.rpt', N'CR_Consignment_Inventory.rpt', N'CR_Consignment.rpt', N'CR_PO_GOLD.rpt', N'CR_PO_Gems.rpt', N'CR_PO_Diamonds.rpt', N'CR_WholeSale.rpt', N'CR_WholeSales_Detailed_Report.rpt', N'CR_Transfer_Between_Branches.rpt', N'CR_Transfer_To_Branch_Gems.rpt', N'CR_Sales_Report.rpt', N'CR_Expenses.rpt', N'CR_Quotation.rpt', N'CR_Production_Order.rpt', N'CR_Gold_Purchase.rpt', N'CR_Sales_Return.rpt', N'CR_Item_Data_Sheet.rpt', N'CR_Manufacturing_Giving_Slip.rpt', N'CR_MO.rpt', N'CR_SO.rpt', N'CR_Other_Accounts.rpt', N'CR_Payroll.rpt', N'CR_Services_Report.rpt', N'CR_Adjustments.rpt', N'CR_Fund_Statement.rpt', N'CR_Cash_Report.rpt', N'CR_Bank_History.rpt')
INSERT [dbo].[Setup_Crystal_Reports] ([ID], [Counter], [Location], [Invoice], [Certificate], [Certificate2], [Client_RV_995], [Client_RV], [Gift_Voucher], [Supplier_PV], [Client_PV], [Client_Details], [Expense_PV], [Inventory_Catalog], [Inventory_Catalog_Images], [Inventory_Catalog_WS], [Inventory_Catalog_NO_Price], [Inventory_Catalog_Customs], [Inventory_Catalog_Lite], [Inventory], [Gems_Inventory], [Gems_Catalog], [Clients], [Client_Statement], [Client_Statement_995], [Supplier_Statement], [Suppliers], [Consignment_Inventory], [Consignment], [PO_Gold], [PO_Gems], [PO_Diamonds], [WholeSale], [WholeSales_Detailed_Report], [Transfer_To_Branch], [Transfer_To_Branch_Gems], [Sales_Report], [Expense_Report], [Quotation], [Production_Order], [Gold_Purchase], [Return_Order], [Item_Data_Sheet], [Manufacturing_Giving_Slip], [MO], [SO], [Other_Accounts], [Payroll], [Services_Report], [Adjustments], [Funds_Statement], [Cash_Report], [Bank_History]) VALUES (CAST(5 AS Numeric(18, 0)), N'Counter5', N'C:\Backoffice\Crystal_Reports\Dynamic_Reports\', N'CR_Invoice.rpt', N'CR_Certificate.rpt', N'CR_Certificate2.rpt', N'CR_Client_RV_995.rpt', N'CR_Client_RV.rpt', N'CR_Gift_Voucher.rpt', N'CR_Supplier_PV.rpt', N'CR_Client_PV.rpt', N'CR_Client_Details.rpt', N'CR_Expense_PV.rpt', N'CR_Inventory_Catalog.rpt', N'CR_Inventory_Catalog_Images.rpt', N'CR_Inventory_Catalog_WS.rpt', N'CR_Inventory_Catalog_No_Price.rpt', N'CR_Inventory_Catalog_Customs.rpt', N'CR_Catalog_Lite.rpt', N'CR_Inventory.rpt', N'CR_Gems_Inventory.rpt', N'CR_Gems_Inventory_Catalog.rpt', N'CR_Clients.rpt', N'CR_Client_Statement.rpt', N'CR_Client_Statement_995.rpt', N'CR_Supplier_Statement.rpt', N'CR_Suppliers.rpt', N'CR_Consignment_Inventory.rpt', N'CR_Consignment.rpt', N'CR_PO_GOLD.rpt', N'CR_PO_Gems.rpt', N'CR_PO_Diamonds.rpt', N'CR_WholeSale.rpt', N'CR_WholeSales_Detailed_Report.rpt', N'CR_Transfer_Between_Branches.rpt', N'CR_Transfer_To_Branch_Gems.rpt', N'CR_Sales_Report.rpt', N'CR_Expenses.rpt', N'CR_Quotation.rpt', N'CR_Production_Order.rpt', N'CR_Gold_Purchase.rpt', N'CR_Sales_Return.rpt', N'CR_Item_Data_Sheet.rpt', N'CR_Manufacturing_Giving_Slip.rpt', N'CR_MO.rpt', N'CR_SO.rpt', N'CR_Other_Accounts.rpt', N'CR_Payroll.rpt', N'CR_Services_Report.rpt', N'CR_Adjustments.rpt', N'CR_Fund_Statement.rpt', N'CR_Cash_Report.rpt', N'CR_Bank_History.rpt')
INSERT [dbo].[Setup_Crystal_Reports] ([ID], [Counter], [Location], [Invoice], [Certificate], [Certificate2], [Client_RV_995], [Client_RV], [Gift_Voucher], [Supplier_PV], [Client_PV], [Client_Details], [Expense_PV], [Inventory_Catalog], [Inventory_Catalog_Images], [Inventory_Catalog_WS], [Inventory_Catalog_NO_Price], [Inventory_Catalog_Customs], [Inventory_Catalog_Lite], [Inventory], [Gems_Inventory], [Gems_Catalog], [Clients], [Client_Statement], [Client_Statement_995], [Supplier_Statement], [Suppliers], [Consignment_Inventory], [Consignment], [PO_Gold], [PO_Gems], [PO_Diamonds], [WholeSale], [WholeSales_Detailed_Report], [Transfer_To_Branch], [Transfer_To_Branch_Gems], [Sales_Report], [Expense_Report], [Quotation], [Production_Order], [Gold_Purchase], [Return_Order], [Item_Data_Sheet], [Manufacturing_Giving_Slip], [MO], [SO], [Other_Accounts], [Payroll], [Services_Report], [Adjustments], [Funds_Statement], [Cash_Report], [Bank_History]) VALUES (CAST(6 AS Numeric(18, 0)), N'Counter6', N'C:\Backoffice\Crystal_Reports\Dynamic_Reports\', N'CR_Invoice.rpt', N'CR_Certificate.rpt', N'CR_Certificate2.rpt', N'CR_Client_RV_995.rpt', N'CR_Client_RV.rpt', N'CR_Gift_Voucher.rpt', N'CR_Supplier_PV.rpt', N'CR_Client_PV.rpt', N'CR_Client_Details.rpt', N'CR_Expense_PV.rpt', N'CR_Inventory_Catalog.rpt', N'CR_Inventory_Catalog_Images.rpt', N'CR_Inventory_Catalog_WS.rpt', N'CR_Inventory_Catalog_No_Price.rpt', N'CR_Inventory_Catalog_Customs.rpt', N'CR_Catalog_Lite.rpt', N'CR_Inventory.rpt', N'CR_Gems_Inventory.rpt', N'CR_Gems_Inventory_Catalog.rpt', N'CR_Clients.rpt', N'CR_Client_Statement.rpt', N'CR_Client_Statement_995.rpt', N'CR_Supplier_Statement.rpt', N'CR_Suppliers.rpt', N'CR_Consignment_Inventory.rpt', N'CR_Consignment.rpt', N'CR_PO_GOLD.rpt', N'CR_PO_Gems.rpt', N'CR_PO_Diamonds.rpt', N'CR_WholeSale.rpt', N'CR_WholeSales_Detailed_Report.rpt', N'CR_Transfer_Between_Branches.rpt', N'CR_Transfer_To_Branch_Gems.rpt', N'CR_Sales_Report.rpt', N'CR_Expenses.rpt', N'CR_Quotation.rpt', N'CR_Production_Order.rpt', N'CR_Gold_Purchase.rpt', N'CR_Sales_Return.rpt', N'CR_Item_Data_Sheet.rpt', N'CR_Manufacturing_Giving_Slip.rpt', N'CR_MO.rpt', N'CR_SO.rpt', N'CR_Other_Accounts.rpt', N'CR_Payroll.rpt', N'CR_Services_Report.rpt', N'CR_Adjustments.rpt', N'CR_Fund_Statement.rpt', N'CR_Cash_Report.rpt', N'CR_Bank_History.rpt')
INSERT [dbo].[Setup_Crystal_Reports] ([ID], [Counter], [Location], [Invoice], [Certificate], [Certificate2], [Client_RV_995], [Client_RV], [Gift_Voucher], [Supplier_PV], [Client_PV], [Client_Details], [Expense_PV], [Inventory_Catalog], [Inventory_Catalog_Images], [Inventory_Catalog_WS], [Inventory_Catalog_NO_Price], [Inventory_Catalog_Customs], [Inventory_Catalog_Lite], [Inventory], [Gems_Inventory], [Gems_Catalog], [Clients], [Client_Statement], [Client_Statement_995], [Supplier_Statement], [Suppliers], [Consignment_Inventory], [Consignment], [PO_Gold], [PO_Gems], [PO_Diamonds], [WholeSale], [WholeSales_Detailed_Report], [Transfer_To_Branch], [Transfer_To_Branch_Gems], [Sales_Report], [Expense_Report], [Quotation], [Production_Order], [Gold_Purchase], [Return_Order], [Item_Data_Sheet], [Manufacturing_Giving_Slip], [MO], [SO], [Other_Accounts], [Payroll], [Services_Report], [Adjustments], [Funds_Statement], [Cash_Report], [Bank_History]) VALUES (CAST(7 AS Numeric(18, 0)), N'Support', N'C:\Backoffice\Crystal_Reports\Dynamic_Reports\', N'CR_Invoice.rpt', N'CR_Certificate.rpt', N'CR_Certificate2.rpt', N'CR_Client_RV_995.rpt', N'CR_Client_RV.rpt', N'CR_Gift_Voucher.rpt', N'CR_Supplier_PV.rpt', N'CR_Client_PV.rpt', N'CR_Client_Details.rpt', N'CR_Expense_PV.rpt', N'CR_Inventory_Catalog.rpt', N'CR_Inventory_Catalog_Images.rpt', N'CR_Inventory_Catalog_WS.rpt', N'CR_Inventory_Catalog_No_Price.rpt', N'CR_Inventory_Catalog_Customs.rpt', N'CR_Catalog_Lite.rpt', N'CR_Inventory.rpt', N'CR_Gems_Inventory.rpt', N'CR_Gems_Inventory_Catalog.rpt', N'CR_Clients.rpt', N'CR_Client_Statement.rpt', N'CR_Client_Statement_995.rpt', N'CR_Supplier_Statement.rpt', N'CR_Suppliers.rpt', N'CR_Consignment_Inventory.rpt', N'CR_Consignment.rpt', N'CR_PO_GOLD.rpt', N'CR_PO_Gems.rpt', N'CR_PO_Diamonds.rpt', N'CR_WholeSale.rpt', N'CR_WholeSales_Detailed_Report.rpt', N'CR_Transfer_Between_Branches.rpt', N'CR_Transfer_To_Branch_Gems.rpt', N'CR_Sales_Report.rpt', N'CR_Expenses.rpt', N'CR_Quotation.rpt', N'CR_Production_Order.rpt', N'CR_Gold_Purchase.rpt', N'CR_Sales_Return.rpt', N'CR_Item_Data_Sheet.rpt', N'CR_Manufacturing_Giving_Slip.rpt', N'CR_MO.rpt', N'CR_SO.rpt', N'CR_Other_Accounts.rpt', N'CR_Payroll.rpt', N'CR_Services_Report.rpt', N'CR_Adjustments.rpt', N'CR_Fund_Statement.rpt', N'CR_Cash_Report.rpt', N'CR_Bank_History.rpt')
SET IDENTITY_INSERT [dbo].[Setup_Crystal_Reports] OFF
GO

-- Barcode_Prefix: the empty prefix row hot fix 5 inserts.
INSERT INTO [dbo].[Barcode_Prefix] ([Prefix]) VALUES (N'')
GO
-- Funds: the opening row hot fix 27 inserts (all balances 0).
INSERT INTO [dbo].[Funds] ([Last_Modified], [Modified_By], [Safe_Cash], [Cashier_Cash], [Safe_Cheques], [Cashier_Cheques]) VALUES ('2018-09-12T00:00:00', N'SYSADMIN', 0, 0, 0, 0)
GO
-- Appointment_Status_Map: the statuses the appointment forms name (Frm_Appointments_Manager_Details: group 1 statuses with
-- "Reserved" as the default, "Checked In", "Checked Out", "Cancelled"; group 2 types with "Normal" as the default; group 3
-- payment types "Cash..." and "Visa"). StatusID 1-5 are the codes Frm_Main.Load_Appointment_Counters and
-- Frm_Appointments_Manager test (1 Reserved, 2 Confirmed, 3 Checked In, 4 Checked Out, 5 Cancelled).
SET IDENTITY_INSERT [dbo].[Appointment_Status_Map] ON
INSERT [dbo].[Appointment_Status_Map] ([StatusID], [Status], [ForeColor], [BackColor], [Group_By], [Delete_Flag]) VALUES (1, N'Reserved', N'#000000', N'#FFFFE0', 1, N'0')
INSERT [dbo].[Appointment_Status_Map] ([StatusID], [Status], [ForeColor], [BackColor], [Group_By], [Delete_Flag]) VALUES (2, N'Confirmed', N'#000000', N'#ADD8E6', 1, N'0')
INSERT [dbo].[Appointment_Status_Map] ([StatusID], [Status], [ForeColor], [BackColor], [Group_By], [Delete_Flag]) VALUES (3, N'Checked In', N'#000000', N'#90EE90', 1, N'0')
INSERT [dbo].[Appointment_Status_Map] ([StatusID], [Status], [ForeColor], [BackColor], [Group_By], [Delete_Flag]) VALUES (4, N'Checked Out', N'#000000', N'#D3D3D3', 1, N'0')
INSERT [dbo].[Appointment_Status_Map] ([StatusID], [Status], [ForeColor], [BackColor], [Group_By], [Delete_Flag]) VALUES (5, N'Cancelled', N'#000000', N'#F08080', 1, N'0')
INSERT [dbo].[Appointment_Status_Map] ([StatusID], [Status], [ForeColor], [BackColor], [Group_By], [Delete_Flag]) VALUES (6, N'Normal', N'#000000', N'#FFFFFF', 2, N'0')
INSERT [dbo].[Appointment_Status_Map] ([StatusID], [Status], [ForeColor], [BackColor], [Group_By], [Delete_Flag]) VALUES (7, N'Cash', N'#000000', N'#FFFFFF', 3, N'0')
INSERT [dbo].[Appointment_Status_Map] ([StatusID], [Status], [ForeColor], [BackColor], [Group_By], [Delete_Flag]) VALUES (8, N'Visa', N'#000000', N'#FFFFFF', 3, N'0')
SET IDENTITY_INSERT [dbo].[Appointment_Status_Map] OFF
GO
-- Setup_Sender_Id: the SMS sender name the Bulk SMS forms offer in CB_Sender_ID (they refuse to send without one, and no
-- form adds one); the same name as the "Sender_ID" setting in App.config.
INSERT INTO [dbo].[Setup_Sender_Id] ([Sender_Id]) VALUES (N'POS')
GO
-- Exchange_Rate: Frm_Main.Load_Currency_Changes reads row 0 with no guard, so one row must exist; rates of 1 (no
-- conversion) keep the "Divide" currency arithmetic defined.
INSERT INTO [dbo].[Exchange_Rate] ([LBP_RATE_SELL], [LBP_RATE_BUY], [EUR_RATE_SELL], [EUR_RATE_BUY], [Gold_Ounce]) VALUES (1, 1, 1, 1, N'0')
GO
-- Display: the customer-display text lines; Frm_Setup_Display only updates the row, and the invoice and receipt
-- queries read it beside Z_Receipt, so one (empty) row must exist.
INSERT INTO [dbo].[Display] ([Line1], [Line2], [Line3], [Line4], [line5], [Line6]) VALUES (N'', N'', N'', N'', N'', N'')
GO
-- The quick-sale tile grid of a fresh shop: 14 categories (2 header rows x 7 captions in RT_HEADER) of 10 rows
-- with 6 tiles each in da_fast_sales (row 10*(type-1)+1 .. 10*type), every tile empty (service 0, the blank
-- Setup_Description row the program sets a cleared tile back to). Frm_Setup_Header and Frm_Setup_Services edit them.
INSERT INTO [dbo].[RT_HEADER] ([COL1], [COL2], [COL3], [COL4], [COL5], [COL6], [COL7], [row]) VALUES (N'', N'', N'', N'', N'', N'', N'', 1)
INSERT INTO [dbo].[RT_HEADER] ([COL1], [COL2], [COL3], [COL4], [COL5], [COL6], [COL7], [row]) VALUES (N'', N'', N'', N'', N'', N'', N'', 2)
SET IDENTITY_INSERT [dbo].[Setup_Description] ON
INSERT INTO [dbo].[Setup_Description] ([ID], [Description], [Price], [delete_flag], [fore_Color], [Back_color], [Image_Flag], [Image_Location]) VALUES (0, N'', 0, N'0', N'255,0,0,0', N'255,255,255,255', N'0', N'')
SET IDENTITY_INSERT [dbo].[Setup_Description] OFF
GO
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 1, N'1')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 2, N'1')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 3, N'1')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 4, N'1')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 5, N'1')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 6, N'1')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 7, N'1')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 8, N'1')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 9, N'1')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 10, N'1')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 11, N'2')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 12, N'2')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 13, N'2')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 14, N'2')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 15, N'2')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 16, N'2')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 17, N'2')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 18, N'2')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 19, N'2')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 20, N'2')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 21, N'3')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 22, N'3')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 23, N'3')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 24, N'3')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 25, N'3')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 26, N'3')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 27, N'3')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 28, N'3')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 29, N'3')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 30, N'3')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 31, N'4')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 32, N'4')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 33, N'4')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 34, N'4')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 35, N'4')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 36, N'4')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 37, N'4')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 38, N'4')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 39, N'4')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 40, N'4')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 41, N'5')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 42, N'5')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 43, N'5')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 44, N'5')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 45, N'5')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 46, N'5')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 47, N'5')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 48, N'5')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 49, N'5')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 50, N'5')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 51, N'6')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 52, N'6')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 53, N'6')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 54, N'6')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 55, N'6')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 56, N'6')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 57, N'6')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 58, N'6')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 59, N'6')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 60, N'6')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 61, N'7')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 62, N'7')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 63, N'7')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 64, N'7')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 65, N'7')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 66, N'7')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 67, N'7')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 68, N'7')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 69, N'7')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 70, N'7')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 71, N'8')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 72, N'8')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 73, N'8')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 74, N'8')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 75, N'8')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 76, N'8')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 77, N'8')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 78, N'8')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 79, N'8')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 80, N'8')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 81, N'9')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 82, N'9')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 83, N'9')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 84, N'9')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 85, N'9')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 86, N'9')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 87, N'9')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 88, N'9')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 89, N'9')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 90, N'9')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 91, N'10')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 92, N'10')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 93, N'10')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 94, N'10')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 95, N'10')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 96, N'10')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 97, N'10')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 98, N'10')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 99, N'10')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 100, N'10')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 101, N'11')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 102, N'11')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 103, N'11')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 104, N'11')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 105, N'11')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 106, N'11')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 107, N'11')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 108, N'11')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 109, N'11')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 110, N'11')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 111, N'12')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 112, N'12')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 113, N'12')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 114, N'12')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 115, N'12')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 116, N'12')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 117, N'12')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 118, N'12')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 119, N'12')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 120, N'12')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 121, N'13')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 122, N'13')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 123, N'13')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 124, N'13')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 125, N'13')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 126, N'13')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 127, N'13')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 128, N'13')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 129, N'13')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 130, N'13')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 131, N'14')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 132, N'14')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 133, N'14')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 134, N'14')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 135, N'14')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 136, N'14')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 137, N'14')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 138, N'14')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 139, N'14')
INSERT INTO [dbo].[da_fast_sales] ([c1], [c2], [c3], [c4], [c5], [c6], [row], [type]) VALUES (0, 0, 0, 0, 0, 0, 140, N'14')
GO
