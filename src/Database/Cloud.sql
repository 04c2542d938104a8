-- POS cloud database: the shared database that every branch reaches through the cloud connection
-- (Frm_Main.Connection_String_Cloud and the forms' own con2 connections). It holds what those connections read and write:
-- the loyalty-session log (Frm_Appointment_Set, Frm_Appointments_Manager_Details, Frm_Operation_Override_Loyalty_Program_Counter,
-- Frm_Reports_Appointment_Loyalty_Cloud_Details), the branches' clients and stock seen through the views Clients_V (Frm_LookUp)
-- and Stock_V (Frm_Report_Items_Search), Stock (Frm_Report_Items_Search barcode search), Users with the branch's shop name
-- (Frm_Report_Items_Search) and Order_Details with the branch tenant (Frm_Operations_Cloud_Return_From_Other_Branch).
-- Run on a fresh, empty database (the stand-in: --script CLOUD src/Database/Cloud.sql). Statements are separated by GO lines.
-- It starts empty: the rows come from the branches.

CREATE TABLE [dbo].[Appointment_Loyalty_Details](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Tenant] [nvarchar](50) NULL,
    [Employee] [nvarchar](50) NULL,
    [Client] [nvarchar](50) NULL,
    [Client_Code] [nvarchar](500) NULL,
    [Entry_Date] [datetime] NULL,
    [Count_Sessions] [numeric](18, 0) NULL
)
GO

CREATE TABLE [dbo].[Clients](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Name] [nvarchar](50) NULL,
    [Account_Balance] [numeric](18, 2) NULL,
    [Mobile] [nvarchar](50) NULL,
    [Mobile2] [nvarchar](50) NULL,
    [Code] [nvarchar](500) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Tenant] [nvarchar](50) NULL
)
GO

CREATE VIEW [dbo].[Clients_V]
AS
SELECT ID, Name, Account_Balance, Mobile, Mobile2, Code, Delete_Flag, Tenant FROM Clients
GO

CREATE TABLE [dbo].[Stock](
    [id] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Tenant] [nvarchar](50) NULL,
    [Entry_Date] [datetime] NULL,
    [Barcode] [nvarchar](50) NULL,
    [Description] [nvarchar](500) NULL,
    [Category] [nvarchar](50) NULL,
    [QTY] [numeric](18, 2) NULL,
    [General1] [nvarchar](50) NULL,
    [General2] [nvarchar](50) NULL,
    [General3] [nvarchar](50) NULL,
    [General4] [nvarchar](50) NULL,
    [Choice] [nvarchar](50) NULL,
    [Choice2] [nvarchar](50) NULL,
    [Selling_Price_USd] [numeric](18, 2) NULL,
    [Selling_Price_LBP] [numeric](18, 2) NULL,
    [Selling_Price_EUR] [numeric](18, 2) NULL,
    [delete_Flag] [nchar](10) NULL,
    [color] [nvarchar](50) NULL,
    [size] [nvarchar](50) NULL
)
GO

CREATE VIEW [dbo].[Stock_V]
AS
SELECT id, Tenant, Entry_Date, Barcode, Description, Category, QTY, General1, General2, General3, General4, Choice, Choice2,
       Selling_Price_USd, Selling_Price_LBP, Selling_Price_EUR, delete_Flag
FROM Stock
GO

CREATE TABLE [dbo].[Users](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [User_Name] [nvarchar](50) NULL,
    [Tenant] [nvarchar](50) NULL,
    [Shop_Name] [nvarchar](50) NULL,
    [ShopName] [nvarchar](50) NULL
)
GO

CREATE TABLE [dbo].[Order_Details](
    [ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Tenant] [nvarchar](50) NULL,
    [O_ID] [numeric](18, 0) NULL,
    [O_Date] [datetime] NULL,
    [Item_ID] [numeric](18, 0) NULL,
    [Description] [nvarchar](50) NULL,
    [Price] [numeric](18, 2) NULL,
    [Qty] [numeric](18, 2) NULL,
    [Total_Price] [numeric](18, 2) NULL,
    [Item_Discount] [numeric](18, 2) NULL,
    [Final_Price] [numeric](18, 2) NULL,
    [Category] [nvarchar](50) NULL,
    [Type] [nvarchar](50) NULL,
    [delete_flag] [nchar](10) NULL,
    [C_ID] [numeric](18, 0) NULL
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
