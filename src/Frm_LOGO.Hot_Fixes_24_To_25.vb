' Runs two batches of database schema changes. Each step opens the shared connection con, executes
' one SQL command, closes the connection, and then records the outcome by setting sql_Statement to
' an HF_LOG insert and calling Create_DB_Version. Execute_HF_24 adds money-transfer columns and
' tables, then adds operation-day, order and shift columns to Product and fills them.
' Execute_HF_25 adds and fills a C_ID column on Helpers and creates a set of setup tables. A
' failed step logs FAILURE with its HF_ID and HF_SUB_ID and the method moves on to the next step,
' so one call can leave a mix of Ok and FAILURE rows.
Option Strict Off

Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Net.Mail
Imports CrystalDecisions.Shared
Imports System.Math
Imports Microsoft.VisualBasic.DateAndTime
Imports System.IO.Ports
Imports DPFP
Imports DPFP.Capture
Imports DPFP.Processing
Imports DPFP.Verification
Imports DevExpress.XtraScheduler

Partial Public Class Frm_LOGO
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs ten steps logged under HF_ID 24 and DB_Version 5.2.0, with sub IDs 1 through 10 in
    ''' execution order. Each Try stands alone, so a later step is attempted even when an earlier
    ''' one failed. The updates in steps 2 and 10 need the columns added in steps 1 and 7 to 9. On a
    ''' database that already has those columns, the add steps log FAILURE while the updates still
    ''' log Ok.
    ''' </summary>
    Sub Execute_HF_24()
        Try
            ' SqlConnection.Open throws if con is already open. The step then goes straight to the
            ' Catch and logs FAILURE without running its command, so con must be closed on entry.
            con.Open()
            Dim cmd As New SqlCommand("Alter table Setup_Accounts_Services add Money_Transfer char(10) ", con)
            ' ALTER TABLE ADD fails when the column already exists, so a second run of this method
            ' logs FAILURE for sub ID 1 and leaves the column as it is.
            cmd.ExecuteNonQuery()
            con.Close()
            ' Entry_Date is the @Entry_Date parameter that Create_DB_Version adds.
            ' The connection is closed before Create_DB_Version is called, in both the Ok and
            ' FAILURE paths.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.2.0','24','1','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            ' The Catch receives any exception from the Try, including one thrown by the Ok-path
            ' Create_DB_Version call; in that case a FAILURE row is attempted after the Ok
            ' attempt. Close on an already closed SqlConnection does not throw. An exception from
            ' the Create_DB_Version call below is not caught and leaves the method, which skips
            ' all remaining steps.
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.2.0','24','1','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            ' Sets every row, not only rows where the new column is NULL. Because the column is
            ' char(10), the stored value is '0' padded with spaces to ten characters, which
            ' matters to any comparison that does not trim.
            Dim cmd As New SqlCommand("Update Setup_Accounts_Services set  Money_Transfer ='0' ", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.2.0','24','2','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.2.0','24','2','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' CREATE TABLE fails if the table already exists, so only the first run that reaches
            ' this step logs Ok for sub ID 3. ID is an identity that starts at 1 and grows by 1.
            Dim cmd As New SqlCommand("CREATE TABLE [dbo].[Setup_Money_Transfer_Type](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[Type] [nvarchar](50) NULL
) ON [PRIMARY] ", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.2.0','24','3','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.2.0','24','3','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Min and Max are whole numbers while Rate and Comission keep two decimals. SQL Server
            ' rounds a value like 100.6 written to Min to 101.
            Dim cmd As New SqlCommand("CREATE TABLE [dbo].[Money_Transfer_Threshold_Buffer](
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
) ON [PRIMARY]

 ", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.2.0','24','4','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.2.0','24','4','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            ' Has the same Min, Max, Rate, Comission and delete-tracking columns as the buffer
            ' table, plus Section, Currency, Config_Type, T_ID and A_ID. No key or constraint ties
            ' T_ID or A_ID to any other table.
            Dim cmd As New SqlCommand("CREATE TABLE [dbo].[Money_Transfer_Configuration](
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
) ON [PRIMARY]

 ", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.2.0','24','5','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.2.0','24','5','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Exchange_Rate is nvarchar(50) while the amounts are numeric(18,2), so arithmetic
            ' with the rate needs a conversion first. Operation_Day, Operation_Day_Order_ID and
            ' Shift_ID have the same types as the columns that steps 7 to 9 add to Product.
            Dim cmd As New SqlCommand("  CREATE TABLE [dbo].[OMT_Details](
    [ID] [numeric](18, 0) IDENTITY(1, 1) Not NULL,
	[Entry_Date] [DateTime] NULL,
    [C_ID] [numeric](18, 0) NULL,
        [Operation_Day] [DateTime] NULL,
    [Operation_Day_Order_ID] [numeric](18, 0) NULL,
    [Shift_ID] [numeric](18, 0) NULL,
    [Amount_USD] [numeric](18, 2) NULL,
    [Amount_LBP] [numeric](18, 2) NULL,
        [Exchange_Rate] [nvarchar](50) NULL,
        [Total_Amount] [numeric](18, 2) NULL,
    [Type] [nvarchar](50) NULL,
        [modified_By] [nvarchar](50) NULL
) ON [PRIMARY]


 ", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.2.0','24','6','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.2.0','24','6','FAILURE')"
            Create_DB_Version()
        End Try


        Try
            con.Open()
            ' Each of the three Product columns gets its own step, so a column that already exists
            ' fails only its own step and does not block the other two.
            Dim cmd As New SqlCommand("  Alter table Product add Operation_Day datetime ", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.2.0','24','7','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.2.0','24','7','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Uses the same numeric(18, 0) type as Operation_Day_Order_ID in OMT_Details.
            Dim cmd As New SqlCommand(" Alter table Product add Operation_Day_Order_ID numeric(18, 0)", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.2.0','24','8','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.2.0','24','8','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' This step must succeed, or the column must already exist, for the update in step 10
            ' to work, since that update also sets Shift_Id.
            Dim cmd As New SqlCommand(" Alter table Product add Shift_ID numeric(18, 0)", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.2.0','24','9','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.2.0','24','9','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' One statement sets all three new columns on every Product row, overwriting any
            ' values already there each time it runs. If any of the three columns is missing, the
            ' whole update fails and sub ID 10 logs FAILURE. The day literal is a string that SQL
            ' Server converts to datetime.
            Dim cmd As New SqlCommand(" Update Product set Operation_Day='01-Jan-2018', Operation_Day_Order_ID=1, Shift_Id=1", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.2.0','24','10','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.2.0','24','10','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub
    ''' <summary>
    ''' Runs eleven steps logged under HF_ID 25 and DB_Version 5.3.0, with the same open, execute,
    ''' close and log pattern as Execute_HF_24. Sub IDs are written as they stand: Setup_Province
    ''' logs 11 and the following tables log 3 through 10. Ordering HF_LOG by sub ID therefore does
    ''' not match execution order.
    ''' </summary>
    Sub Execute_HF_25()
        Try
            con.Open()
            ' The line break inside the string literal reaches SQL Server as whitespace and does
            ' not change the statement.
            Dim cmd As New SqlCommand(" Alter table Helpers Add C_ID numeric(18,0)
", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.0','25','1','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.0','25','1','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Sets every Helpers row. The string '1' is converted to 1 by SQL Server because C_ID
            ' is numeric(18,0), and the update fails if step 1 neither added the column nor found
            ' it already there.
            Dim cmd As New SqlCommand(" Update Helpers Set C_ID ='1'
", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.0','25','2','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.0','25','2','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Like every table created here, it has no primary key or unique constraint, so
            ' duplicate Province names are not rejected by the database. Deletions are tracked by
            ' the flag, date and user columns rather than by removing rows.
            Dim cmd As New SqlCommand(" CREATE TABLE [dbo].[Setup_Province](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[Province] [nvarchar](50) NULL,
	[Delete_Flag] [nchar](10) NULL,
	[Delete_Date] [datetime] NULL,
	[Delete_User] [nvarchar](50) NULL
) ON [PRIMARY]
", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.0','25','11','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.0','25','11','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' P_ID has the same numeric(18,0) type as the identity IDs, but no foreign key is
            ' declared, so nothing checks that a P_ID value exists in any other table.
            Dim cmd As New SqlCommand(" CREATE TABLE [dbo].[Setup_Building](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[P_ID] [numeric](18, 0) NULL,
	[Building] [nvarchar](50) NULL,
	[Delete_Flag] [nchar](10) NULL,
	[Delete_Date] [datetime] NULL,
	[Delete_User] [nvarchar](50) NULL
) ON [PRIMARY]
", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.0','25','3','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.0','25','3','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Delete_User comes before Delete_Date here, unlike in Setup_Province and
            ' Setup_Building. This matters only to inserts without a column list or to reads by
            ' column position.
            Dim cmd As New SqlCommand(" CREATE TABLE [dbo].[Setup_Collector](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[Collector] [nvarchar](50) NULL,
	[Delete_Flag] [nchar](10) NULL,
	[Delete_User] [nvarchar](50) NULL,
	[Delete_Date] [datetime] NULL
) ON [PRIMARY]
", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.0','25','4','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.0','25','4','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Has the same shape and column order as Setup_Collector, with Motor as its name
            ' column.
            Dim cmd As New SqlCommand(" CREATE TABLE [dbo].[Setup_Motor](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[Motor] [nvarchar](50) NULL,
	[Delete_Flag] [nchar](10) NULL,
	[Delete_User] [nvarchar](50) NULL,
	[Delete_Date] [datetime] NULL
) ON [PRIMARY]
", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.0','25','5','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.0','25','5','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Generator_Price is numeric(18,2), so a price is stored with two decimals. For
            ' example, 12.345 is rounded to 12.35.
            Dim cmd As New SqlCommand(" CREATE TABLE [dbo].[Setup_Generator_Option](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[Generator_Option] [nvarchar](50) NULL,
	[Generator_Price] [numeric](18, 2) NULL,
	[Delete_Flag] [nchar](10) NULL,
	[Delete_Date] [datetime] NULL,
	[Delete_User] [nvarchar](50) NULL
) ON [PRIMARY]
", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.0','25','6','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.0','25','6','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Satellite_Price is nvarchar(50), unlike Generator_Price. Any arithmetic on it needs
            ' a conversion, and a non-numeric text value would make that conversion fail.
            Dim cmd As New SqlCommand(" CREATE TABLE [dbo].[Setup_Satellite_Option](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[Satellite_Option] [nvarchar](50) NULL,
	[Satellite_Price] [nvarchar](50) NULL,
	[Delete_Flag] [nchar](10) NULL,
	[Delete_Date] [datetime] NULL,
	[Delete_User] [nvarchar](50) NULL
) ON [PRIMARY]

", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.0','25','7','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.0','25','7','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Same shape as Setup_Satellite_Option, including a text price column.
            Dim cmd As New SqlCommand(" CREATE TABLE [dbo].[Setup_Other1_Option](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[Other1_Option] [nvarchar](50) NULL,
	[Other1_Price] [nvarchar](50) NULL,
	[Delete_Flag] [nchar](10) NULL,
	[Delete_Date] [datetime] NULL,
	[Delete_User] [nvarchar](50) NULL
) ON [PRIMARY]

", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.0','25','8','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.0','25','8','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            ' Same shape as Setup_Other1_Option. A failure here logs sub ID 9 and does not stop
            ' the Setup_Internet_Option step that follows.
            Dim cmd As New SqlCommand("CREATE TABLE [dbo].[Setup_Other2_Option](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[Other2_Option] [nvarchar](50) NULL,
	[Other2_Price] [nvarchar](50) NULL,
	[Delete_Flag] [nchar](10) NULL,
	[Delete_Date] [datetime] NULL,
	[Delete_User] [nvarchar](50) NULL
) ON [PRIMARY]

", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.0','25','9','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.0','25','9','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            ' Internet_Cost_Price and Internet_Selling_Price keep two decimals, but cost_Price is
            ' numeric(18,0), so a value of 12.75 written to it is stored as 13. Number_Days and
            ' Months are also whole numbers.
            Dim cmd As New SqlCommand("CREATE TABLE [dbo].[Setup_Internet_Option](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[Internet_Option] [nvarchar](50) NULL,
	[Number_Days] [numeric](18, 0) NULL,
	[Internet_Cost_Price] [numeric](18, 2) NULL,
	[Internet_Selling_Price] [numeric](18, 2) NULL,
	[Delete_Flag] [nchar](10) NULL,
	[Delete_Date] [datetime] NULL,
	[Delete_User] [nvarchar](50) NULL,
	[Months] [numeric](18, 0) NULL,
	[cost_Price] [numeric](18, 0) NULL
) ON [PRIMARY]

", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.0','25','10','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            ' This is the last step, so the connection is left closed whether the table was
            ' created or not, unless the FAILURE-path Create_DB_Version call throws.
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.0','25','10','FAILURE')"
            Create_DB_Version()
        End Try


    End Sub


End Class
