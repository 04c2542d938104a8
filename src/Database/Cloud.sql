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
    [delete_Flag] [nchar](10) NULL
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
    [delete_flag] [nchar](10) NULL
)
GO
