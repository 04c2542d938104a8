' Adds columns and tables to a SQL Server database as a fixed sequence of schema hotfixes,
' numbered 3 to 7, and tags each hotfix with a database version string. Every step follows the
' same pattern: open the shared connection con, run one DDL or update command, close con, put an
' HF_LOG insert with status Ok or FAILURE into the shared sql_Statement field, then call
' Create_DB_Version. Each step has its own Try, so a failed step is recorded and the steps after
' it still run. Some later steps fill columns that earlier steps add, so the order inside each
' method matters.
Imports System.Data.SqlClient
Imports System.Data.Sql

Partial Public Class Frm_LOGO
    Inherits Form

    ''' <summary>
    ''' Widens the description column of Stock, then of Stock_trace, to nvarchar(500), logged as
    ''' hotfix 3 steps 1 and 2 under version 1.16.0. Widening an nvarchar column keeps the text
    ''' already stored in it.
    ''' </summary>
    Sub Execute_HF_3()
        Try

            con.Open()

            Dim cmd As New SqlCommand(" alter table Stock  alter column description nvarchar(500) ", con)
            cmd.ExecuteNonQuery()

            con.Close()
            ' Now is turned into text in the yyyyMMdd form, so Entry_Date does not depend on the
            ' machine's date format. HF_SUB_ID numbers the steps of one hotfix from 1, in the
            ' order they run.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values ('" & Now.ToString("yyyyMMdd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "','1.16.0','3','1','Ok')"

            Create_DB_Version()
        Catch
            ' Closing here puts con back in the closed state before the next step calls con.Open.
            ' Close on a connection that never opened does nothing, so this line also runs when
            ' Open itself failed.
            con.Close()
            ' The Ok statement above embeds the formatted time. This text, and every later log
            ' statement, carries an @Entry_Date placeholder instead, and these methods add no
            ' value for it themselves.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.16.0','3','1','FAILURE')"

            Create_DB_Version()
        End Try

        ' Step 2 runs whether or not step 1 succeeded, and HF_SUB_ID 2 keeps its log row apart
        ' from step 1's.
        Try

            con.Open()

            Dim cmd As New SqlCommand(" alter table Stock_trace alter column description nvarchar(500) ", con)
            cmd.ExecuteNonQuery()

            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.16.0','3','2','Ok')"

            Create_DB_Version()
        Catch
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.16.0','3','2','FAILURE')"

            Create_DB_Version()
        End Try

    End Sub

    ''' <summary>
    ''' Adds Operation_Day and Operation_Day_Order_ID to vouchers and then fills both columns,
    ''' logged as hotfix 4 steps 1 to 3 under version 1.16.2.
    ''' </summary>
    Sub Execute_HF_4()
        Try

            con.Open()

            ' ADD without a default leaves the new column NULL in every existing row until step 3
            ' overwrites it. Adding a column that already exists raises an error, so a second run
            ' logs FAILURE for this step.
            Dim cmd As New SqlCommand("  Alter table vouchers add Operation_Day datetime ", con)
            cmd.ExecuteNonQuery()

            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.16.2','4','1','Ok')"

            Create_DB_Version()
        Catch
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.16.2','4','1','FAILURE')"

            Create_DB_Version()
        End Try

        Try

            con.Open()

            Dim cmd As New SqlCommand(" Alter table vouchers add Operation_Day_Order_ID numeric(18, 0)", con)
            cmd.ExecuteNonQuery()

            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.16.2','4','2','Ok')"

            Create_DB_Version()
        Catch
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.16.2','4','2','FAILURE')"

            Create_DB_Version()
        End Try
        Try

            con.Open()

            ' With no WHERE clause, this sets every voucher row to the same fixed day and an
            ' Operation_Day_Order_ID of 1. It only succeeds if steps 1 and 2 added both columns.
            ' Because it is a separate command, it is compiled after those ALTERs have taken
            ' effect.
            Dim cmd As New SqlCommand(" Update Vouchers set Operation_Day='06-Dec-2017', Operation_Day_Order_ID=1", con)
            cmd.ExecuteNonQuery()

            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.16.2','4','3','Ok')"

            Create_DB_Version()
        Catch
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.16.2','4','3','FAILURE')"

            Create_DB_Version()
        End Try

    End Sub

    ''' <summary>
    ''' Creates Stock_Multiple_Qty and Barcode_Prefix, puts one row into Barcode_Prefix and adds
    ''' General1 to General4 to Z_Barcode, logged as hotfix 5 steps 1 to 7 under version 1.17.0.
    ''' </summary>
    Sub Execute_HF_5()
        Try

            con.Open()

            ' ID is an IDENTITY column that starts at 1 and steps by 1, so inserts leave it out
            ' and get 1, 2, 3 and so on. No primary key or index is declared. Creating a table
            ' that already exists raises an error, which the Catch logs as FAILURE.
            Dim cmd As New SqlCommand("
        CREATE TABLE [dbo].[Stock_Multiple_Qty](
    [ID] [numeric](18, 0) IDENTITY(1, 1) Not NULL,
	[Entry_Date] [DateTime] NULL,
    [General2] [nvarchar](50) NULL,
    [Qty] [numeric](18, 2) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Modified_By] [nvarchar](50) NULL,
    [Delete_Date] [DateTime] NULL,
    [Delete_User] [nvarchar](50) NULL
) ON [PRIMARY]", con)
            cmd.ExecuteNonQuery()

            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.17.0','5','1','Ok')"

            Create_DB_Version()
        Catch
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.17.0','5','1','FAILURE')"

            Create_DB_Version()
        End Try
        Try

            con.Open()

            ' Barcode_Prefix has one nullable column and no key, so nothing stops it from holding
            ' several rows.
            Dim cmd As New SqlCommand("    CREATE TABLE [dbo].[Barcode_Prefix](
    [Prefix] [nvarchar](50) NULL
) ON [PRIMARY] ", con)
            cmd.ExecuteNonQuery()

            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.17.0','5','2','Ok')"

            Create_DB_Version()
        Catch
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.17.0','5','2','FAILURE')"

            Create_DB_Version()
        End Try
        Try

            con.Open()

            ' This step depends on step 2 having created the table. The insert has no existence
            ' check, so a second run adds another row even though step 2 then logs FAILURE.
            Dim cmd As New SqlCommand("  Insert into Barcode_Prefix (Prefix) values ('')", con)
            cmd.ExecuteNonQuery()

            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.17.0','5','3','Ok')"

            Create_DB_Version()
        Catch
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.17.0','5','3','FAILURE')"

            Create_DB_Version()
        End Try

        Try

            con.Open()

            ' Each General column is added in its own step, so a column that already exists fails
            ' on its own while the others are still tried, each under its own HF_SUB_ID from 4 to
            ' 7.
            Dim cmd As New SqlCommand("   Alter table Z_Barcode Add General1 nvarchar(50) ", con)
            cmd.ExecuteNonQuery()

            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.17.0','5','4','Ok')"

            Create_DB_Version()
        Catch
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.17.0','5','4','FAILURE')"

            Create_DB_Version()
        End Try

        Try

            con.Open()

            Dim cmd As New SqlCommand(" Alter table Z_Barcode Add General2 nvarchar(50)", con)
            cmd.ExecuteNonQuery()

            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.17.0','5','5','Ok')"

            Create_DB_Version()
        Catch
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.17.0','5','5','FAILURE')"

            Create_DB_Version()
        End Try
        Try

            con.Open()

            Dim cmd As New SqlCommand("Alter table Z_Barcode Add General3 nvarchar(50) ", con)
            cmd.ExecuteNonQuery()

            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.17.0','5','6','Ok')"

            Create_DB_Version()
        Catch
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.17.0','5','6','FAILURE')"

            Create_DB_Version()
        End Try
        Try

            con.Open()

            Dim cmd As New SqlCommand("  Alter table Z_Barcode Add General4 nvarchar(50)", con)
            cmd.ExecuteNonQuery()

            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.17.0','5','7','Ok')"

            Create_DB_Version()
        Catch
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'1.17.0','5','7','FAILURE')"

            Create_DB_Version()
        End Try


    End Sub


    ''' <summary>
    ''' Adds a varbinary(max) column named Thumbimp to Users and to Clients, logged as hotfix 6
    ''' steps 1 and 2 under version 2.0.0. A varbinary(max) value can hold up to about 2 GB of
    ''' binary data.
    ''' </summary>
    Sub Execute_HF_6()
        Try

            con.Open()

            Dim cmd As New SqlCommand("     Alter table Users add Thumbimp varbinary(max)", con)
            cmd.ExecuteNonQuery()

            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.0.0','6','1','Ok')"

            Create_DB_Version()
        Catch
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.0.0','6','1','FAILURE')"

            Create_DB_Version()
        End Try

        ' The Clients step runs even when the Users step failed, because the two columns do not
        ' depend on each other.
        Try

            con.Open()

            Dim cmd As New SqlCommand("     Alter table Clients
add Thumbimp varbinary(max) ", con)
            cmd.ExecuteNonQuery()

            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.0.0','6','2','Ok')"

            Create_DB_Version()
        Catch
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.0.0','6','2','FAILURE')"

            Create_DB_Version()
        End Try

    End Sub

    ''' <summary>
    ''' Adds Predefined_Package and Number_Of_Sessions to Setup_Description, Order_Buffer and
    ''' Order_Details and gives the Setup_Description columns starting values. It also creates
    ''' Package_Management. All of this is logged as hotfix 7 steps 1 to 9 under version 2.1.0.
    ''' </summary>
    Sub Execute_HF_7()
        Try

            con.Open()

            ' Discount_Amount is numeric(18, 2) and keeps two decimal places, so 12.345 is stored
            ' rounded to 12.35.
            Dim cmd As New SqlCommand("    Alter table Z_Receipt 
Add Discount_Amount numeric(18, 2)", con)
            cmd.ExecuteNonQuery()

            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.1.0','7','1','Ok')"

            Create_DB_Version()
        Catch
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.1.0','7','1','FAILURE')"

            Create_DB_Version()
        End Try
        Try

            con.Open()

            Dim cmd As New SqlCommand(" Alter table Setup_Description 
Add Predefined_Package char(10)", con)
            cmd.ExecuteNonQuery()

            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.1.0','7','2','Ok')"

            Create_DB_Version()
        Catch
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.1.0','7','2','FAILURE')"

            Create_DB_Version()
        End Try
        Try

            con.Open()

            Dim cmd As New SqlCommand(" Alter table Setup_Description 
Add Number_Of_Sessions numeric(18, 0)", con)
            cmd.ExecuteNonQuery()

            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.1.0','7','3','Ok')"

            Create_DB_Version()
        Catch
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.1.0','7','3','FAILURE')"

            Create_DB_Version()
        End Try
        Try

            con.Open()

            ' With no WHERE clause, this sets every row of Setup_Description, and it needs steps 2
            ' and 3 to have added both columns. Predefined_Package is char(10), so '0' is stored
            ' as 0 followed by nine spaces. The text '0' given for the numeric Number_Of_Sessions
            ' is converted to the number 0.
            Dim cmd As New SqlCommand("  Update Setup_Description set Predefined_Package='0', Number_Of_Sessions='0'", con)
            cmd.ExecuteNonQuery()

            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.1.0','7','4','Ok')"

            Create_DB_Version()
        Catch
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.1.0','7','4','FAILURE')"

            Create_DB_Version()
        End Try

        Try

            con.Open()

            ' Only Setup_Description gets the '0' update, so in Order_Buffer and Order_Details the
            ' new columns stay NULL in existing rows.
            Dim cmd As New SqlCommand("   Alter table Order_Buffer 
Add Predefined_Package char(10)", con)
            cmd.ExecuteNonQuery()

            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.1.0','7','5','Ok')"

            Create_DB_Version()
        Catch
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.1.0','7','5','FAILURE')"

            Create_DB_Version()
        End Try
        Try

            con.Open()

            Dim cmd As New SqlCommand(" Alter table Order_Buffer 
Add Number_Of_Sessions numeric(18, 0) ", con)
            cmd.ExecuteNonQuery()

            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.1.0','7','6','Ok')"

            Create_DB_Version()
        Catch
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.1.0','7','6','FAILURE')"

            Create_DB_Version()
        End Try

        Try

            con.Open()

            Dim cmd As New SqlCommand(" Alter table Order_Details
Add Predefined_Package char(10)", con)
            cmd.ExecuteNonQuery()

            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.1.0','7','7','Ok')"

            Create_DB_Version()
        Catch
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.1.0','7','7','FAILURE')"

            Create_DB_Version()
        End Try
        Try

            con.Open()

            Dim cmd As New SqlCommand(" Alter table Order_Details 
Add Number_Of_Sessions numeric(18, 0)", con)
            cmd.ExecuteNonQuery()

            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.1.0','7','8','Ok')"

            Create_DB_Version()
        Catch
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.1.0','7','8','FAILURE')"

            Create_DB_Version()
        End Try

        Try

            con.Open()

            ' The table has an IDENTITY ID and numeric reference columns such as OD_ID, C_ID, O_ID
            ' and Item_ID, with no foreign keys declared, so nothing here ties them to other
            ' tables. Consumed_Flag and Delete_Flag are nchar(10) and are padded to ten
            ' characters, like the char columns above.
            Dim cmd As New SqlCommand("         CREATE TABLE [dbo].[Package_Management](
    [ID] [numeric](18, 0) IDENTITY(1, 1) Not NULL,
  [OD_ID] [numeric](18, 0) NULL,
    [C_ID] [numeric](18, 0) NULL,
    [Entry_Date] [DateTime] NULL,
    [Tenant] [nvarchar](50) NULL,
    [Employee] [nvarchar](50) NULL,
    [O_ID] [numeric](18, 0) NULL,
    [Therapist_ID] [numeric](18, 0) NULL,
    [Room_ID] [numeric](18, 0) NULL,
  [Operation_Day] [DateTime] NULL,
  [Operation_Day_Order_Id] [numeric](18, 0) NULL,
  [Shift_ID] [numeric](18, 0) NULL,
  [Item_ID] [numeric](18, 0) NULL,
  [Description] [nvarchar](150) NULL,
  [Session_Number] [numeric](18, 0) NULL,
  [Consumed_Flag] [nchar](10) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Modified_By] [nvarchar](50) NULL,
    [Delete_Date] [DateTime] NULL,
    [Delete_User] [nvarchar](50) NULL
) ON [PRIMARY]", con)
            cmd.ExecuteNonQuery()

            con.Close()
            ' This is the last log entry for hotfix 7. Each command commits on its own, so a
            ' failure here still leaves the columns from steps 1 to 8 in place.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.1.0','7','9','Ok')"

            Create_DB_Version()
        Catch
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.1.0','7','9','FAILURE')"

            Create_DB_Version()
        End Try

    End Sub

End Class
