' Applies numbered schema hot fixes to a SQL Server database through the form's shared connection
' con, with one DDL or data statement per step. Every step follows the same pattern: open con, run
' one SqlCommand, close con, then put an HF_LOG insert into the shared sql_Statement field and
' call Create_DB_Version. That insert carries the hot-fix number, the sub-step number and Ok or
' FAILURE. Each step has its own Try, so a failing step is recorded and the remaining steps still
' run. Steps inside a method run in source order, and later steps that use new tables or columns
' rely on the earlier ones having succeeded. Running a method again makes each CREATE or ADD step
' fail against the already changed schema and log FAILURE instead of stopping.
Imports System.Data.SqlClient

Partial Public Class Frm_LOGO
    Inherits Form

    ''' <summary>
    ''' Hot fix 27 runs thirteen sub-steps, logged with HF_SUB_ID 1 through 13. It creates five
    ''' tables, seeds one Funds row, changes Adjustments.ref to nvarchar(50) and adds six
    ''' card-payment columns to Payment_Details.
    ''' </summary>
    Public Sub Execute_HF_27()
        '**************************************
        '1- Creating Funds
        '**************************************
        Try
            ' Opening here and closing on both paths keeps con closed between steps. Without the
            ' Close in the Catch, a failed ExecuteNonQuery would leave con open, every later
            ' con.Open would throw, and the rest of the hot fix would log FAILURE.
            con.Open()
            ' CREATE TABLE raises an error if Funds already exists; that error lands in the Catch
            ' and is logged as sub-step 1 FAILURE. The identity ID starts at 1 and grows by 1, and
            ' each money column holds 18 digits with 2 after the point.
            Dim cmd As New SqlCommand(" CREATE TABLE [dbo].[Funds](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[Last_Modified] [datetime] NULL,
	[Modified_By] [nvarchar](50) NULL,
	[Safe_Cash] [numeric](18, 2) NULL,
	[Cashier_Cash] [numeric](18, 2) NULL,
	[Safe_Cheques] [numeric](18, 2) NULL,
	[Cashier_Cheques] [numeric](18, 2) NULL
) ON [PRIMARY]
", con)
            cmd.ExecuteNonQuery()
            con.Close()
            ' Now is concatenated as text in a culture-independent ISO 8601 format. The exception is
            ' not recorded; only Ok or FAILURE reaches the log.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values ('" + Now.ToString("yyyy-MM-dd'T'HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) + "','5.4.0','27','1','Ok')"
            ' sql_Statement is assigned immediately before Create_DB_Version is called, so each
            ' call is paired with the statement for the step that just ran.
            Create_DB_Version()
        Catch ee As Exception
            ' SqlConnection.Close does nothing on a connection that is already closed, so this
            ' line also works when con.Open itself was what failed.
            con.Close()
            ' The failure entry keeps the same HF_ID and HF_SUB_ID as the success entry, so the
            ' two outcomes of one step differ only in Status.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.4.0','27','1','FAILURE')"
            Create_DB_Version()
        End Try
        '**************************************
        '2-  Create table Fund_Statement 
        '**************************************
        Try
            con.Open()
            ' Fund_Statement stores Balance_Before and Balance_After next to Debit and Credit, so
            ' each row can record the balance on both sides of its movement. Nothing in this file
            ' writes to the table.
            Dim cmd As New SqlCommand(" CREATE TABLE [dbo].[Fund_Statement](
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
	[Name] [nvarchar](50) NULL
) ON [PRIMARY]
", con)
            cmd.ExecuteNonQuery()
            con.Close()
            ' The @Entry_Date placeholder has no value in this text, so its value has to come from
            ' wherever sql_Statement is executed.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.4.0','27','2','Ok')"
            Create_DB_Version()
        Catch ef As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.4.0','27','2','FAILURE')"
            Create_DB_Version()
        End Try
        '**************************************
        '3- Bank_History
        '**************************************
        Try
            con.Open()
            ' Bank_History refers to other rows through the numeric S_ID and A_ID columns, while
            ' R_ID is text. Notes allows 50 characters and Remarks allows 500.
            Dim cmd As New SqlCommand("CREATE TABLE [dbo].[Bank_History](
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
	[Remarks] [nvarchar](500) NULL
) ON [PRIMARY]
", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.4.0','27','3','Ok')"
            Create_DB_Version()
        Catch eg As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.4.0','27','3','FAILURE')"
            Create_DB_Version()
        End Try
        '**************************************
        '4- Setup_Accounts
        '**************************************
        Try
            con.Open()
            ' Setup_Accounts and Setup_Cards_Type both carry Delete_Flag, Delete_Date and
            ' Delete_User, so a row can be flagged as deleted while it stays in the table.
            Dim cmd As New SqlCommand("CREATE TABLE [dbo].[Setup_Accounts](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[Account] [nvarchar](50) NULL,
	[Balance] [numeric](18, 2) NULL,
	[Delete_Flag] [nchar](10) NULL,
	[Delete_Date] [datetime] NULL,
	[Delete_User] [nvarchar](50) NULL
) ON [PRIMARY]

", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.4.0','27','4','Ok')"
            Create_DB_Version()
        Catch eh As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.4.0','27','4','FAILURE')"
            Create_DB_Version()
        End Try
        '**************************************
        '5- Setup_Cards_Type
        '**************************************
        Try
            con.Open()
            ' Rate keeps two decimals, and A_ID uses the same numeric(18,0) type as the ID column
            ' of Setup_Accounts.
            Dim cmd As New SqlCommand("CREATE TABLE [dbo].[Setup_Cards_Type](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[Card_Type] [nvarchar](50) NULL,
	[Rate] [numeric](18, 2) NULL,
	[A_ID] [numeric](18, 0) NULL,
	[Delete_Flag] [nchar](10) NULL,
	[Delete_Date] [datetime] NULL,
	[Delete_User] [nvarchar](50) NULL
) ON [PRIMARY]

", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.4.0','27','5','Ok')"
            Create_DB_Version()
        Catch ei As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.4.0','27','5','FAILURE')"
            Create_DB_Version()
        End Try
        '**************************************
        '6- Insert_Funds
        '**************************************
        Try
            con.Open()
            ' This seed insert depends on sub-step 1: if Funds does not exist, it fails and logs
            ' sub-step 6 FAILURE. It does not look at rows already in Funds, so each run that
            ' reaches it adds one row. The four amounts start at zero, and the '0' strings are
            ' converted implicitly to numeric(18,2).
            Dim cmd As New SqlCommand("Insert into Funds (Last_Modified, Modified_By, Safe_Cash,Cashier_Cash, Safe_Cheques,
        Cashier_Cheques) values ('12-Sep-2018','SYSADMIN','0','0','0','0') 
        ", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.4.0','27','6','Ok')"
            Create_DB_Version()
        Catch ej As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.4.0','27','6','FAILURE')"
            Create_DB_Version()
        End Try
        '**************************************
        '7-Alter Ref Adjustment
        '**************************************
        Try
            con.Open()
            ' ALTER COLUMN changes the type of ref in place. SQL Server rejects it if a stored
            ' value would not fit in 50 characters, and that error is logged as sub-step 7
            ' FAILURE.
            Dim cmd As New SqlCommand("Alter Table Adjustments alter column ref nvarchar(50)
        ", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.4.0','27','7','Ok')"
            Create_DB_Version()
        Catch ek As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.4.0','27','7','FAILURE')"
            Create_DB_Version()
        End Try
        '**************************************
        '8-Alter Payment Details
        '**************************************
        Try
            con.Open()
            ' Sub-steps 8 to 13 each add one column in a separate command. A column that already
            ' exists fails only its own sub-step, and the others are still attempted.
            Dim cmd As New SqlCommand("Alter Table    Payment_Details Add  Card_Type   nvarchar(50)
        ", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.4.0','27','8','Ok')"
            Create_DB_Version()
        Catch el As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.4.0','27','8','FAILURE')"
            Create_DB_Version()
        End Try
        '**************************************
        '9-Alter Payment Details
        '**************************************
        Try
            con.Open()
            Dim cmd As New SqlCommand("Alter Table    Payment_Details Add  Card_Rate   nvarchar(50)
        ", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.4.0','27','9','Ok')"
            Create_DB_Version()
        Catch em As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.4.0','27','9','FAILURE')"
            Create_DB_Version()
        End Try
        '**************************************
        '10-Alter Payment Details
        '**************************************
        Try
            con.Open()
            ' A_ID uses numeric(18,0), the same type as A_ID in Setup_Cards_Type and Bank_History.
            Dim cmd As New SqlCommand("Alter Table    Payment_Details Add    A_ID    numeric(18, 0)  
        ", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.4.0','27','10','Ok')"
            Create_DB_Version()
        Catch en As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.4.0','27','10','FAILURE')"
            Create_DB_Version()
        End Try
        '**************************************
        '11-Alter Payment Details
        '**************************************
        Try
            con.Open()
            Dim cmd As New SqlCommand("Alter Table    Payment_Details Add   Credit_Card_ID  numeric(18, 0)   
        ", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.4.0','27','11','Ok')"
            Create_DB_Version()
        Catch eo As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.4.0','27','11','FAILURE')"
            Create_DB_Version()
        End Try
        '**************************************
        '12-Alter Payment Details
        '**************************************
        Try
            con.Open()
            Dim cmd As New SqlCommand("Alter Table    Payment_Details Add   Card_Number nvarchar(50)    
        ", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.4.0','27','12','Ok')"
            Create_DB_Version()
        Catch ep As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.4.0','27','12','FAILURE')"
            Create_DB_Version()
        End Try
        '**************************************
        '13-Alter Payment Details
        '**************************************
        Try
            con.Open()
            ' Amount_After_Card_Rate keeps two decimal places, like the money columns this hot fix
            ' creates.
            Dim cmd As New SqlCommand("Alter Table    Payment_Details  Add  Amount_After_Card_Rate  numeric(18, 2)    
        ", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.4.0','27','13','Ok')"
            Create_DB_Version()
        Catch eq As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.4.0','27','13','FAILURE')"
            Create_DB_Version()
        End Try

    End Sub

    ''' <summary>
    ''' Hot fix 28 adds the text columns color and Size to Z_Receipt_Details as sub-steps 1 and 2.
    ''' The two are independent, so either one can fail alone.
    ''' </summary>
    Public Sub Execute_HF_28()
        '**************************************
        '27-Alter Table Z_Receipt_Details Add color
        '**************************************
        Try
            con.Open()
            Dim cmd As New SqlCommand(" Alter Table Z_Receipt_Details
Add color nvarchar(50)
", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.6.0','28','1','Ok')"
            Create_DB_Version()
        Catch ee As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.6.0','28','1','FAILURE')"
            Create_DB_Version()
        End Try


        '**************************************
        '27-Alter Table Z_Receipt_Details Add Size
        '**************************************
        Try
            con.Open()
            Dim cmd As New SqlCommand(" Alter Table Z_Receipt_Details
Add Size nvarchar(50)
", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.6.0','28','2','Ok')"
            Create_DB_Version()
        Catch ee As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.6.0','28','2','FAILURE')"
            Create_DB_Version()
        End Try

    End Sub


    ''' <summary>
    ''' Hot fix 29 changes two mobile-number columns to 150 characters, then adds Clients.Reset_Date
    ''' and fills it from Active_Date. The last two sub-steps depend on each other in that order.
    ''' </summary>
    Public Sub Execute_HF_29()

        Try
            con.Open()
            ' ALTER COLUMN replaces the column type and keeps the existing data as long as each
            ' value fits in 150 characters. The next step targets a different table, whose column
            ' is named Mobile rather than Mobile_Number.
            Dim cmd As New SqlCommand(" Alter Table Bulk_SMS_Details
Alter  Column Mobile_Number nvarchar(150)
", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.1','29','1','Ok')"
            Create_DB_Version()
        Catch ee As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.1','29','1','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim cmd As New SqlCommand(" Alter Table Bulk_SMS_Failure
Alter Column Mobile nvarchar(150)
", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.1','29','2','Ok')"
            Create_DB_Version()
        Catch ee As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.1','29','2','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Reset_Date is added without a default, so every existing client has NULL in it until
            ' the next step runs.
            Dim cmd As New SqlCommand(" Alter Table Clients
Add Reset_Date datetime
", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.1','29','3','Ok')"
            Create_DB_Version()
        Catch ee As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.1','29','3','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' The Update runs as its own command after the ALTER, so Reset_Date already exists
            ' when SQL Server compiles it; in a single batch with the ALTER, the reference to the
            ' new column would fail. It has no WHERE clause, so every client row is set, and a
            ' client whose Active_Date is NULL keeps a NULL Reset_Date. If Reset_Date does not
            ' exist, this step fails and logs sub-step 4 FAILURE.
            Dim cmd As New SqlCommand(" Update Clients Set Reset_Date = Active_Date", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.1','29','4','Ok')"
            Create_DB_Version()
        Catch ee As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.1','29','4','FAILURE')"
            Create_DB_Version()
        End Try

    End Sub


    ''' <summary>
    ''' Hot fix 30 is a single step that changes Z_Barcode.Selling_Labor to nvarchar(150), logged as
    ''' HF_SUB_ID 1. Stored values longer than 150 characters would make it fail and log FAILURE.
    ''' </summary>
    Public Sub Execute_HF_30()

        Try
            con.Open()
            Dim cmd As New SqlCommand(" Alter Table Z_Barcode
Alter  Column Selling_Labor nvarchar(150)
", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.2','30','1','Ok')"
            Create_DB_Version()
        Catch ee As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.2','30','1','FAILURE')"
            Create_DB_Version()
        End Try


    End Sub


    ''' <summary>
    ''' Hot fix 31 adds C_ID and Payment_Flag to Reservation_Items in two independent sub-steps,
    ''' logged as 1 and 2.
    ''' </summary>
    Public Sub Execute_HF_31()

        '**************************************
        '32-Update Table Reservation_Items add two column
        '**************************************
        Try
            con.Open()
            ' C_ID uses numeric(18,0), the same type as the identity ID columns created by hot fix
            ' 27.
            Dim cmd As New SqlCommand(" Alter Table Reservation_Items
Add  C_ID Numeric(18,0)
", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.3','31','1','Ok')"
            Create_DB_Version()
        Catch ee As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.3','31','1','FAILURE')"
            Create_DB_Version()
        End Try
        '**************************************
        '32-Update Table Reservation_Items add two column2
        '**************************************
        Try
            con.Open()
            ' char(10) is fixed width, so a shorter stored value is padded with trailing spaces.
            ' T-SQL equality comparisons ignore that padding, but values read into .NET strings
            ' keep the spaces.
            Dim cmd As New SqlCommand(" Alter Table Reservation_Items
Add  Payment_Flag char(10)
", con)
            cmd.ExecuteNonQuery()
            con.Close()
            ' This Ok entry is written only if the ADD succeeded. A Payment_Flag column that
            ' already exists sends control to the Catch, which logs sub-step 2 FAILURE.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.3','31','2','Ok')"
            Create_DB_Version()
        Catch ee As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.3','31','2','FAILURE')"
            Create_DB_Version()
        End Try

    End Sub


End Class
