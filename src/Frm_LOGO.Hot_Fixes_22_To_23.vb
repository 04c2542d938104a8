' Applies two numbered batches of database schema changes, hot fixes 22 and 23, over the shared
' connection con, and passes the outcome of each change to Create_DB_Version as an HF_LOG insert.
' Each batch is a run of independent steps. A step opens con, executes one SQL statement, closes
' con, then sets sql_Statement and calls Create_DB_Version. If a step throws, the exception is
' caught inside that step, con is closed, and the same HF_ID and HF_SUB_ID are logged with Status
' FAILURE instead of Ok, so later steps still run. Steps run in source order, and some depend on
' earlier ones.
Partial Public Class Frm_LOGO
    Inherits Form

    ''' <summary>
    ''' Runs fourteen steps logged as DB_Version 5.0.0, HF_ID 22, HF_SUB_ID 1 to 14. Nothing is
    ''' rethrown, so the caller cannot tell from the call whether a step failed; only the Ok or
    ''' FAILURE text handed to Create_DB_Version records it.
    ''' </summary>
    Public Sub Execute_HF_22()
        Try
            ' If con is already open on entry, Open throws and this step is logged as FAILURE.
            ' Both paths close con, so the next step starts from a closed connection.
            con.Open()
            Dim Command As SqlClient.SqlCommand
            ' numeric(18,2) keeps two decimal places, so 1250.5 is stored as 1250.50. The ALTER
            ' fails if Action_Amount already exists, so a second run logs sub-step 1 as FAILURE.
            Command = New SqlClient.SqlCommand("Alter table Setup_Description
Add Action_Amount numeric(18,2) ", con)
            Command.ExecuteNonQuery()
            con.Close()
            ' sql_Statement is overwritten by every step, so it only ever holds the latest log
            ' row. Entry_Date is the @Entry_Date parameter that Create_DB_Version adds.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','1','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            ' The exception may come from ExecuteNonQuery after Open succeeded, so this Close is
            ' needed; without it the next step's Open would throw on an already open connection.
            ' The exception object is discarded and only the FAILURE status remains.
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','1','FAILURE')"
            Create_DB_Version()
        End Try
        ' Depends on step 1: this UPDATE can only succeed once Action_Amount exists, otherwise it
        ' fails and is logged as sub-step 2 FAILURE.
        Try
            con.Open()
            Dim Command As SqlClient.SqlCommand
            ' There is no WHERE clause, so every row gets 0 in place of the NULL that ALTER gives
            ' existing rows. SQL Server converts the '0' literal to numeric. Running the batch
            ' again resets any stored amounts to 0 as well.
            Command = New SqlClient.SqlCommand("update Setup_Description set Action_Amount ='0' ", con)
            Command.ExecuteNonQuery()

            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','2','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','2','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Command As SqlClient.SqlCommand
            ' numeric(18,0) holds whole numbers of up to 18 digits. The same H_ID column is added
            ' to Order_Main in step 5 and appears in the Helpers tables created below.
            Command = New SqlClient.SqlCommand("Alter table Expenses
Add H_ID numeric(18,0) ", con)
            Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','3','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','3','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Command As SqlClient.SqlCommand
            ' Like step 2, this fills the new column for all rows, so they hold 0 rather than
            ' NULL. It fails and logs FAILURE if step 3 did not add H_ID.
            Command = New SqlClient.SqlCommand("update Expenses set H_ID ='0' ", con)
            Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','4','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','4','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Command As SqlClient.SqlCommand
            ' Steps 5 and 6 repeat the add-then-fill pair of steps 3 and 4 for Order_Main, so step
            ' 6 relies on step 5.
            Command = New SqlClient.SqlCommand("Alter Table Order_Main add H_ID numeric(18,0) ", con)
            Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','5','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','5','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Command As SqlClient.SqlCommand
            ' Sets H_ID to 0 on every Order_Main row, overwriting any values already stored there
            ' if the batch is run again.
            Command = New SqlClient.SqlCommand("Update Order_Main set H_ID='0' ", con)
            Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','6','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','6','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Command As SqlClient.SqlCommand
            ' Reminder_ID is added but, unlike H_ID, no UPDATE follows, so existing
            ' Bulk_SMS_Failure rows keep NULL in it.
            Command = New SqlClient.SqlCommand("Alter table Bulk_SMS_Failure Add Reminder_ID numeric(18,0) ", con)
            Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','7','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','7','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Command As SqlClient.SqlCommand
            ' CREATE TABLE fails if the table already exists, so creation steps 8 to 14 log
            ' FAILURE on a rerun and leave the existing table and its rows untouched.
            ' IDENTITY(1,1) numbers ID from 1 upward in steps of 1.
            Command = New SqlClient.SqlCommand("CREATE TABLE [dbo].[Setup_Helpers_SMS_Type](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[SMS_Type] [nvarchar](50) NULL,
	[SMS_Body] [nvarchar](300) NULL
) ON [PRIMARY]", con)
            Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','8','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','8','FAILURE')"
            Create_DB_Version()
        End Try
        ' None of the tables created in steps 9 to 12 declares a constraint on another, so their
        ' creation order does not matter and each can succeed or fail on its own.
        Try
            con.Open()
            Dim Command As SqlClient.SqlCommand
            ' H_ID and C_ID are plain numeric columns with no foreign key, so the database does
            ' not check them against Helpers or any other table.
            Command = New SqlClient.SqlCommand("CREATE TABLE [dbo].[Helpers_Reminders](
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
) ON [PRIMARY]", con)
            Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','9','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','9','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Command As SqlClient.SqlCommand
            ' Days is stored separately from Start_Date and End_Date, and nothing here derives or
            ' checks it, so it can disagree with the two dates.
            Command = New SqlClient.SqlCommand("CREATE TABLE [dbo].[Helpers_Operations](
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
) ON [PRIMARY]", con)
            Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','10','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','10','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Command As SqlClient.SqlCommand
            ' File_Name allows 50 characters and File_Directory 500. Longer values are rejected by
            ' SQL Server with a truncation error on insert.
            Command = New SqlClient.SqlCommand("CREATE TABLE [dbo].[Helpers_Gallery](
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
) ON [PRIMARY]", con)
            Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','11','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','11','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Command As SqlClient.SqlCommand
            ' The nchar(10) flag columns are fixed width, so a stored 'Y' is read back padded with
            ' spaces to ten characters. Code that compares these values may need to trim them.
            Command = New SqlClient.SqlCommand("CREATE TABLE [dbo].[Helpers](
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
	[Experience_Country] [nvarchar](50) NULL
) ON [PRIMARY]
", con)
            Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','12','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','12','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Command As SqlClient.SqlCommand
            ' Restarted and Restart_Date are both nullable, so a row can exist with neither set.
            Command = New SqlClient.SqlCommand("CREATE TABLE [dbo].[Auto_Restart](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[Entry_Date] [datetime] NULL,
	[User_Name] [nvarchar](50) NULL,
	[Password] [nvarchar](50) NULL,
	[Restarted] [nchar](10) NULL,
	[Restart_Date] [datetime] NULL
) ON [PRIMARY]
", con)
            Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','13','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','13','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Command As SqlClient.SqlCommand
            ' The leading spaces and the mixed case of Not NULL, DateTime and Int are accepted
            ' because SQL Server keywords and type names are case-insensitive. C_ID and A_ID are
            ' nchar(10) here and R_ID is nvarchar(50), unlike the numeric id columns in the other
            ' tables.
            Command = New SqlClient.SqlCommand("     CREATE TABLE [dbo].[Service_Account_Statement](
    [ID] [numeric](18, 0) IDENTITY(1, 1) Not NULL,
	[Entry_Date] [DateTime] NULL,
    [Debit] [numeric](18, 2) NULL,
    [Credit] [numeric](18, 2) NULL,
    [Balance_Before] [numeric](18, 2) NULL,
    [Balance_After] [numeric](18, 2) NULL,
    [Reference] [nvarchar](50) NULL,
    [C_ID] [nchar](10) NULL,
    [A_ID] [nchar](10) NULL,
    [R_ID] [nvarchar](50) NULL,
    [Priority] [Int] NULL,
    [Remarks] [nvarchar](250) NULL
) ON [PRIMARY]
", con)
            Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','14','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','22','14','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub

    ''' <summary>
    ''' Runs two steps logged as DB_Version 5.1.0, HF_ID 23, HF_SUB_ID 1 and 2. It uses the same
    ''' open, execute, close and log pattern and the same catch-and-continue handling as
    ''' Execute_HF_22, and nothing here checks whether hot fix 22 has run.
    ''' </summary>
    Public Sub Execute_HF_23()
        'tenant
        Try
            con.Open()
            Dim Command As SqlClient.SqlCommand
            ' Tenant gets a single nullable column, and no rows are inserted here, so the table
            ' starts empty.
            Command = New SqlClient.SqlCommand("CREATE TABLE [dbo].[Tenant](
	[Tenant] [nvarchar](50) NULL
) ON [PRIMARY]
", con)

            Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.1.0','23','1','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.1.0','23','1','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()

            Dim Command As SqlClient.SqlCommand

            ' The line break inside the literal is only whitespace to SQL Server. Client is
            ' nullable with no default, so existing Stock_trace rows get NULL, and unlike H_ID in
            ' hot fix 22 no UPDATE follows to fill it.
            Command = New SqlClient.SqlCommand(" Alter table Stock_trace Add Client nvarchar(50)
", con)

            Command.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.1.0','23','2','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.1.0','23','2','FAILURE')"
            Create_DB_Version()
        End Try

    End Sub
End Class
