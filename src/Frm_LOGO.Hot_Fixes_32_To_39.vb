' Applies numbered database schema upgrades 32 to 39 to the SQL Server database reached through
' the shared con connection, one Execute_HF_ method per number. Each method runs a fixed series of
' steps. Every step opens con, runs one ALTER TABLE, UPDATE or CREATE TABLE batch, and closes con.
' It then writes an HF_LOG row through sql_Statement and Create_DB_Version with the upgrade
' number, a sub-step number, a version string and Ok or FAILURE. A failed step is caught and
' logged, and the method goes on to the next step, so an upgrade can end half applied with HF_LOG
' as the only record of which steps took effect; steps within a method must keep their order
' because later UPDATEs fill columns that earlier steps add.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Windows.Forms.DataVisualization.Charting
Imports QRCoder


Partial Public Class Frm_LOGO
    Inherits Form

    ''' <summary>
    ''' Adds Price numeric(18,2) and Sales_Flag char(10) to both Reservation_Items and
    ''' Reservations_Log, logged as sub-steps 1 to 4 under version 5.7.4. None of the four steps
    ''' reads a column another one adds, so a failure in one leaves the others unaffected.
    ''' </summary>
    Sub Execute_HF_32()

        Try
            ' con must be closed on entry, because SqlConnection.Open throws
            ' InvalidOperationException on a connection that is already open, which would send the
            ' step straight to the Catch and log FAILURE without running the ALTER.
            con.Open()
            Dim CMD8 As SqlCommand
            CMD8 = New SqlCommand(" Alter Table Reservation_Items
            Add  Price Numeric(18,2)
            ", con)
            ' ALTER TABLE ADD has no existence guard, so on a database that already has the column
            ' SQL Server raises an error and the step is logged as FAILURE. Rerunning the method
            ' therefore records FAILURE for every column already present. Price keeps two
            ' decimals, so 12.345 is stored as 12.35.
            CMD8.ExecuteNonQuery()
            con.Close()
            ' The log row is passed through the shared sql_Statement field, not as an argument, so
            ' it must be assigned immediately before each Create_DB_Version call, which adds the
            ' @Entry_Date parameter.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.4','32','1','Ok')"
            Create_DB_Version()


        Catch ex As Exception
            ' Close also runs when Open itself threw. Closing an already closed SqlConnection does
            ' not throw, and it leaves con closed for the next step's Open. The exception is
            ' discarded, so HF_LOG holds only the status, never the reason.
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.4','32','1','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim CMD8 As SqlCommand
            CMD8 = New SqlCommand(" Alter Table Reservations_Log
            Add  Price Numeric(18,2)
            ", con)
            CMD8.ExecuteNonQuery()
            con.Close()
            ' Sub IDs count up from 1 within each method, so HF_ID with HF_SUB_ID names exactly
            ' one step; 32/2 is the Price column on Reservations_Log.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.4','32','2','Ok')"
            Create_DB_Version()


        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.4','32','2','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim CMD8 As SqlCommand
            CMD8 = New SqlCommand(" Alter Table Reservations_Log
            Add  Sales_Flag Char(10)
            ", con)
            ' Sales_Flag is fixed-length char(10), so a stored 'Y' comes back as 'Y' followed by
            ' nine spaces. .NET string comparisons need a trim, while T-SQL equality ignores the
            ' trailing spaces.
            CMD8.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.4','32','3','Ok')"
            Create_DB_Version()


        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.4','32','3','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim CMD8 As SqlCommand
            CMD8 = New SqlCommand(" Alter Table Reservation_Items
            Add  Sales_Flag Char(10)
            ", con)
            CMD8.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.4','32','4','Ok')"
            Create_DB_Version()


        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.4','32','4','FAILURE')"
            Create_DB_Version()
        End Try



    End Sub

    ''' <summary>
    ''' Adds Highlight char(5) to Order_Details and Payment_Method nvarchar(50) to Order_Main,
    ''' logged as 33/1 and 33/2 under 5.7.6.
    ''' </summary>
    Sub Execute_HF_33()

        Try
            con.Open()
            Dim CMD8 As SqlCommand
            CMD8 = New SqlCommand(" Alter Table Order_Details
            Add  Highlight char(5)
            ", con)
            CMD8.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.6','33','1','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.6','33','1','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim CMD8 As SqlCommand
            CMD8 = New SqlCommand(" Alter Table Order_Main
            Add  Payment_Method nvarchar(50)
            ", con)
            ' This ALTER is unguarded, unlike the one in Execute_HF_34, so it logs 33/2 as FAILURE
            ' on any database where Payment_Method already exists.
            CMD8.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.6','33','2','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.6','33','2','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub

    ''' <summary>
    ''' Adds Total_Before_Tax to Z_RECEIPT and last_Modified to Reservation_Items, then adds
    ''' Order_Main.Payment_Method only where it is missing, all under 5.7.7. Both new columns have
    ''' no default, so existing rows hold NULL in them until written.
    ''' </summary>
    Sub Execute_HF_34()

        Try
            con.Open()
            Dim CMD8 As SqlCommand
            CMD8 = New SqlCommand(" Alter Table Z_RECEIPT
            Add  Total_Before_Tax numeric(18,2)
            ", con)
            CMD8.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.7','34','1','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.7','34','1','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim CMD8 As SqlCommand
            CMD8 = New SqlCommand(" Alter Table Reservation_Items
            Add  last_Modified datetime
            ", con)
            CMD8.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.7','34','2','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.7','34','2','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim CMD8 As SqlCommand
            ' COL_LENGTH returns NULL when the column is absent, and then the ALTER runs. If
            ' Execute_HF_33 already added Payment_Method, the batch does nothing and still logs
            ' 34/3 as Ok. Whichever of the two methods runs first, the table ends with one
            ' Payment_Method column. If Order_Main itself is missing, COL_LENGTH is also NULL, the
            ' ALTER fails and the step logs FAILURE.
            CMD8 = New SqlCommand(" IF COL_LENGTH('Order_Main','Payment_Method') IS NULL Alter Table Order_Main
            Add  Payment_Method nvarchar(50)
            ", con)
            CMD8.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.7','34','3','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.7.7','34','3','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub

    ''' <summary>
    ''' Adds Image_Flag and Image_Location to Setup_Description, fills them on every row, and
    ''' creates Setup_Services_Columns, all under 5.8.0. Step 3 needs the columns from steps 1 and
    ''' 2.
    ''' </summary>
    Sub Execute_HF_35()

        Try
            con.Open()
            Dim CMD8 As SqlCommand
            CMD8 = New SqlCommand(" Alter Table Setup_Description
            Add  Image_Flag nchar(10)
            ", con)
            CMD8.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.8.0','35','1','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.8.0','35','1','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim CMD8 As SqlCommand
            CMD8 = New SqlCommand(" Alter Table Setup_Description
            Add  Image_Location nvarchar(500)
            ", con)
            CMD8.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.8.0','35','2','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.8.0','35','2','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim CMD8 As SqlCommand
            ' With no WHERE clause, every Setup_Description row gets flag '0' and the same image
            ' path. Backslashes are literal in both VB and T-SQL strings, so the path is stored as
            ' written. If step 1 or 2 failed because the column already existed, this step still
            ' runs and overwrites any values set since.
            CMD8 = New SqlCommand(" Update Setup_Description
           Set Image_flag='0',  Image_Location ='C:\Backoffice\Empty.jpg'
            ", con)
            CMD8.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.8.0','35','3','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.8.0','35','3','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim CMD8 As SqlCommand
            ' The new table has six nullable nvarchar(50) columns and no key or identity, so it
            ' accepts duplicate rows. CREATE TABLE fails when the table exists, so a rerun logs
            ' 35/4 as FAILURE and leaves the existing table and its data untouched.
            CMD8 = New SqlCommand(" CREATE TABLE [dbo].[Setup_Services_Columns](
		
	[Col1] [nvarchar](50) NULL,
	[Col2] [nvarchar](50) NULL,
	[Col3] [nvarchar](50) NULL,
	[Col4] [nvarchar](50) NULL,
	[Col5] [nvarchar](50) NULL,
	[Col6] [nvarchar](50) NULL
	
) ON [PRIMARY]
", con)
            CMD8.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.8.0','35','4','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.8.0','35','4','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub

    ''' <summary>
    ''' Adds Scaled_Item to Setup_Description and Counter to Setup_Printers under 5.9.0. Each ALTER
    ''' is followed by an UPDATE that sets the new column on every row, so step 2 relies on step 1
    ''' and step 4 relies on step 3.
    ''' </summary>
    Sub Execute_HF_36()

        Try
            con.Open()
            Dim CMD8 As SqlCommand
            CMD8 = New SqlCommand(" Alter Table Setup_Description
            Add  Scaled_Item nchar(10)
            ", con)
            CMD8.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.9.0','36','1','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.9.0','36','1','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim CMD8 As SqlCommand
            ' Scaled_Item is nchar(10), so '0' is stored as '0' padded with nine spaces. With no
            ' WHERE clause, a rerun resets every item to '0', including items changed since.
            CMD8 = New SqlCommand(" Update Setup_Description set Scaled_Item='0'
                      ", con)
            CMD8.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.9.0','36','2','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.9.0','36','2','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim CMD8 As SqlCommand
            CMD8 = New SqlCommand(" Alter Table Setup_Printers 
                Add Counter nvarchar(50)
                      ", con)
            CMD8.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.9.0','36','3','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.9.0','36','3','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim CMD8 As SqlCommand
            ' Every printer row gets 'Counter1', since the UPDATE has no WHERE clause; a rerun
            ' undoes any later per-printer assignment.
            CMD8 = New SqlCommand(" Update Setup_Printers 
                Set Counter= 'Counter1'
                      ", con)
            CMD8.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.9.0','36','4','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.9.0','36','4','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub

    ''' <summary>
    ''' Creates Task_Reminder and Scheduled_Tasks under 5.9.1. The two steps are independent, and
    ''' each one logs FAILURE if its table already exists.
    ''' </summary>
    Sub Execute_HF_37()

        Try
            con.Open()
            Dim CMD8 As SqlCommand
            ' ID is IDENTITY(1,1), so inserts must leave it out, and SQL Server numbers rows 1, 2,
            ' 3 and so on; numbering is not reused after deletes. No primary key or unique
            ' constraint is declared, and every other column allows NULL.
            CMD8 = New SqlCommand(" CREATE TABLE [dbo].[Task_Reminder](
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
) ON [PRIMARY]
            ", con)
            CMD8.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.9.1','37','1','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.9.1','37','1','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim CMD8 As SqlCommand
            ' Scheduled_Tasks uses Start_Date and Next_Date in place of Task_Reminder's Entry_Date
            ' and Expiry_Date. It uses Recurrent_Type with Recurrent_Period in place of
            ' Recurring_Days. Its other columns match.
            CMD8 = New SqlCommand("CREATE TABLE [dbo].[Scheduled_Tasks](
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
) ON [PRIMARY]
            ", con)
            CMD8.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.9.1','37','2','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.9.1','37','2','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub

    ''' <summary>
    ''' Adds Original_Unit_Price to Order_Buffer and Order_Details under 5.9.2, then fills only the
    ''' Order_Details column from Price. Existing Order_Buffer rows keep NULL.
    ''' </summary>
    Sub Execute_HF_38()

        Try
            con.Open()
            Dim CMD8 As SqlCommand
            CMD8 = New SqlCommand(" Alter Table Order_Buffer
            Add Original_Unit_Price numeric(18,2)
            ", con)
            CMD8.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.9.2','38','1','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.9.2','38','1','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim CMD8 As SqlCommand
            CMD8 = New SqlCommand(" Alter Table Order_Details
            Add Original_Unit_Price numeric(18,2)
            ", con)
            CMD8.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.9.2','38','2','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.9.2','38','2','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim CMD8 As SqlCommand
            ' Copies Price into Original_Unit_Price on every Order_Details row, so it has to
            ' follow step 2. If step 2 failed because the column was already present, this step
            ' still runs and overwrites values written since. A Price with more than two decimal
            ' places is rounded on the copy, so 9.999 becomes 10.00.
            CMD8 = New SqlCommand(" Update Order_Details
            Set Original_Unit_Price = Price
            ", con)
            CMD8.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.9.2','38','3','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.9.2','38','3','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub

    ''' <summary>
    ''' Changes existing column types in Z_Sales_Report_Details and Setup_Description in place under
    ''' 5.9.3. No columns are added.
    ''' </summary>
    Sub Execute_HF_39()


        Try
            con.Open()
            Dim CMD8 As SqlCommand
            ' ALTER COLUMN converts every existing I_ID value to nvarchar(50) in one statement. If
            ' any value cannot be converted, for instance text longer than 50 characters, the
            ' statement fails, the table stays unchanged and the step logs FAILURE. An index or
            ' constraint that depends on I_ID also makes it fail.
            CMD8 = New SqlCommand(" Alter Table Z_Sales_Report_Details
            alter Column I_ID nvarchar(50)
            ", con)
            CMD8.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.9.3','39','1','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.9.3','39','1','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim CMD8 As SqlCommand
            ' numeric(18,2) leaves 16 digits before the decimal point, so a Price of 12345.678
            ' becomes 12345.68. Any value needing 17 or more integer digits makes the whole ALTER
            ' fail with the column unchanged.
            CMD8 = New SqlCommand(" Alter Table Setup_Description
            alter Column Price numeric(18,2)
            ", con)
            CMD8.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.9.3','39','2','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.9.3','39','2','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim CMD8 As SqlCommand
            ' Cost_Price follows the same conversion rules as Price but runs as its own step. One
            ' of the two columns can therefore change type while the other keeps its old one.
            CMD8 = New SqlCommand(" Alter Table Setup_Description
            alter Column Cost_Price numeric(18,2)
            ", con)
            CMD8.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.9.3','39','3','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.9.3','39','3','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub

End Class
