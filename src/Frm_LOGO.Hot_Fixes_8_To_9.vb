' Applies two numbered schema hot fixes to the SQL Server database behind the form's shared
' connection con. Hot fix 8 extends the users table, seeds the new columns, and adds an attendance
' table and a purchase-order flag. Hot fix 9 adds three consignment order tables and rebuilds
' Stock_Multiple_Qty. Each step runs in its own Try block: it opens con, runs one command, closes
' con, then puts an HF_LOG insert into the shared sql_Statement field and calls Create_DB_Version.
' A failed step is logged as FAILURE and the later steps still run.
Imports System.Data.SqlClient
Imports System.Math
Imports System.Drawing.Printing

Partial Public Class Frm_LOGO
    Inherits Form

    ''' <summary>
    ''' Runs hot fix 8 as fifteen independent sub-steps, logged with HF_ID 8, HF_SUB_ID 1 to 15 and
    ''' DB_Version 2.2.0. An error raised by a schema command is caught, that sub ID is logged as
    ''' FAILURE, and execution continues with the next block.
    ''' </summary>
    Sub Execute_HF_8()
        Try
            ' The connection is shared with the rest of the form. Each step opens it for a single
            ' command and closes it again before logging, so on the success path Create_DB_Version
            ' is always reached with con closed.
            con.Open()
            ' If the mobile column already exists, SQL Server rejects the ALTER and the catch
            ' branch runs. A re-run of the hot fix therefore shows up in HF_LOG as FAILURE rows
            ' rather than as an exception.
            Dim cmd As New SqlCommand(" Alter table users
add mobile nvarchar(50)", con)
            cmd.ExecuteNonQuery()
            con.Close()
            ' This entry embeds the current local time as text, formatted with the invariant
            ' culture, so a run at 14:05:09 yields a value ending in T14:05:09 whatever the
            ' machine's regional settings are. Every other entry in both methods uses an
            ' @Entry_Date placeholder instead, which whatever executes sql_Statement has to bind.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values ('" & Now().ToString("yyyy-MM-dd'T'HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "','2.2.0','8','1','Ok')"
            ' Create_DB_Version is called without arguments, so the log text reaches it only
            ' through the shared sql_Statement field. Assigning the field immediately before each
            ' call keeps every entry paired with its own sub-step.
            Create_DB_Version()
        Catch ex As Exception
            ' The failure entry keeps the same HF_ID and HF_SUB_ID as the success entry, so the
            ' outcome of a sub-step is found by those two IDs and read from Status.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','1','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim cmd As New SqlCommand("  Alter table users
add Rate_Hour nvarchar(50)", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','2','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','2','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim cmd As New SqlCommand("  Alter table users
add Annual_Leave nvarchar(50)", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','3','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','3','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim cmd As New SqlCommand(" Alter table users
add Emergency_Contact nvarchar(500)", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','4','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','4','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Emergency_Contact and Remarks are nvarchar(500), ten times the width of the
            ' nvarchar(50) text columns added in the neighbouring sub-steps.
            Dim cmd As New SqlCommand("    Alter table users
add Remarks nvarchar(500)", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','5','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','5','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim cmd As New SqlCommand("  Alter table users
add Active_Date datetime ", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','6','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','6','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Delete_Flag is char(10), so a stored value is padded with spaces to ten characters;
            ' for example, the '0' written in sub-step 10 is held as '0' followed by nine spaces.
            Dim cmd As New SqlCommand("  Alter table users
add Delete_Flag char(10)", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','7','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','7','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim cmd As New SqlCommand("  Alter table users
add Delete_User nvarchar(50)", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','8','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','8','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim cmd As New SqlCommand("    Alter table users
add Delete_Date datetime", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','9','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','9','FAILURE')"
            Create_DB_Version()
        End Try

        ' Sub-step 10 has no WHERE clause, so every existing user row gets Delete_Flag '0' and the
        ' same fixed Active_Date. It depends on sub-steps 6 and 7 having added those columns; if
        ' either is missing, the update fails and is logged as FAILURE.
        Try
            con.Open()
            Dim cmd As New SqlCommand("  Update users set delete_Flag='0', Active_Date='01-Jan-2017'", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','10','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','10','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Attendance_Log gets an identity ID that starts at 1 and steps by 1, and every other
            ' column is nullable. On a database where the table already exists, CREATE TABLE fails
            ' and sub-step 11 is logged as FAILURE.
            Dim cmd As New SqlCommand("   CREATE TABLE [dbo].[Attendance_Log](
    [ID] [numeric](18, 0) IDENTITY(1, 1) Not NULL,
  [U_ID] [numeric](18, 0) NULL,
    [Entry_Date] [DateTime] NULL,
    [Check_In_Date] [DateTime] NULL,
    [Check_Out_Date] [DateTime] NULL,
    [Tenant] [nvarchar](50) NULL,
    [Status] [nvarchar](50) NULL,
    [Modified_By] [nvarchar](50) NULL,
    [O_ID] [numeric](18, 0) NULL,
  [Operation_Day] [DateTime] NULL 
) ON [PRIMARY]", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','11','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','11','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            ' Sub-step 12 is the only step in hot fix 8 that alters a table other than users and
            ' Attendance_Log.
            Dim cmd As New SqlCommand(" alter table Purchase_Order_Details
add Secondary_Flag char(10)", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','12','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','12','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            ' Sub-steps 13 and 14 add the two image columns that sub-step 15 fills, so all three
            ' must run in this order.
            Dim cmd As New SqlCommand("    Alter table Users
Add Image_File_Directory nvarchar(300)", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','13','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','13','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim cmd As New SqlCommand("Alter table Users
Add Image_File_name nvarchar(300)", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','14','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','14','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Like sub-step 10, this update has no WHERE clause, so every user row is pointed at
            ' the same file name and directory. The directory ends in a backslash, and because
            ' Visual Basic string literals have no escape sequences it reaches SQL exactly as
            ' typed.
            Dim cmd As New SqlCommand("   Update Users Set Image_File_Name='Empty.jpg', Image_File_Directory='C:\Backoffice\Gallery\'", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','15','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'2.2.0','8','15','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub

    ''' <summary>
    ''' Runs hot fix 9 as five sub-steps logged with HF_ID 9 and DB_Version 3.0.0. It uses the same
    ''' open, execute, close and log pattern, and the same continue-on-failure behaviour, as hot fix
    ''' 8. It does not call Execute_HF_8, so the order between the two hot fixes is set by the
    ''' caller.
    ''' </summary>
    Sub Execute_HF_9()
        Try
            con.Open()
            ' The buffer table largely repeats the line columns of Consignment_Order_Details and
            ' adds a Counter column. Price and cost_price are numeric(18,3) while the totals are
            ' numeric(18,2), so a price of 1.2345 is stored as 1.235 and a total of 1.2345 as
            ' 1.23.
            Dim cmd As New SqlCommand("
        CREATE TABLE [dbo].[Consignment_Order_Buffer](
    [ID] [numeric](18, 0) IDENTITY(1, 1) Not NULL,
	[Item_ID] [numeric](18, 0) NULL,
    [O_ID] [numeric](18, 0) NULL,
    [O_Date] [DateTime] NULL,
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
    [Predefined_Package] [Char](10) NULL,
    [Number_Of_Sessions] [numeric](18, 0) NULL
) ON [PRIMARY]
", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'3.0.0','9','1','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'3.0.0','9','1','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            ' Consignment_Order_Main shares its O_ID, Operation_Day, Operation_Day_Order_ID and
            ' Modified_By column names with the details table. Subtotal and Discount are nvarchar,
            ' while Total and the tax columns are numeric(18,2), so those two values come back as
            ' text.
            Dim cmd As New SqlCommand("  CREATE TABLE [dbo].[Consignment_Order_Main](
    [ID] [numeric](18, 0) IDENTITY(1, 1) Not NULL,
	[O_ID] [numeric](18, 0) NULL,
    [O_Date] [DateTime] NULL,
    [O_Status] [nvarchar](50) NULL,
    [Subtotal] [nvarchar](50) NULL,
    [Discount] [nvarchar](50) NULL,
    [Total] [numeric](18, 2) NULL,
    [State_Tax] [numeric](18, 2) NULL,
    [Excise_Tax] [numeric](18, 2) NULL,
    [Additional_Tax] [numeric](18, 2) NULL,
    [Total_After_Tax] [numeric](18, 2) NULL,
    [Operation_Day] [DateTime] NULL,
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
    [delete_date] [DateTime] NULL,
    [Counter] [nvarchar](50) NULL,
    [Prefix] [nvarchar](255) NULL,
    [Col_ID] [numeric](18, 0) NULL,
    [A_ID] [numeric](18, 0) NULL,
    [tenant] [nvarchar](50) NULL
) ON [PRIMARY]", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'3.0.0','9','2','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'3.0.0','9','2','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            ' The details table holds both Qty and Qty_R as numeric(18,2). It carries its own
            ' Delete_Flag, Delete_User and Delete_Date columns, with the same names as those hot
            ' fix 8 adds to users.
            Dim cmd As New SqlCommand("CREATE TABLE [dbo].[Consignment_Order_Details](
    [ID] [numeric](18, 0) IDENTITY(1, 1) Not NULL,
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
    [O_Date] [DateTime] NULL,
    [Operation_Day] [DateTime] NULL,
    [Operation_Day_Order_ID] [numeric](18, 0) NULL,
    [Shift_Id] [numeric](18, 0) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Delete_Date] [DateTime] NULL,
    [Type] [nvarchar](50) NULL,
    [cost_price] [numeric](18, 3) NULL,
    [Room_Id] [numeric](18, 0) NULL,
    [Therapist_Id] [numeric](18, 0) NULL,
    [Employee] [nvarchar](50) NULL,
    [Gift_Flag] [Char](10) NULL,
    [tenant] [nvarchar](50) NULL,
    [UOM] [nvarchar](50) NULL,
    [Predefined_Package] [Char](10) NULL,
    [Modified_By] [nvarchar](50) NULL,
    [Number_Of_Sessions] [numeric](18, 0) NULL
) ON [PRIMARY]", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'3.0.0','9','3','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'3.0.0','9','3','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            ' Sub-step 4 drops Stock_Multiple_Qty together with any rows in it, so that sub-step 5
            ' can create it again. If the table is absent, the DROP fails and is logged as
            ' FAILURE, but the CREATE still runs, so a fresh database ends up with the table as
            ' well.
            Dim cmd As New SqlCommand("DROP TABLE [dbo].[Stock_Multiple_Qty] ", con)
            cmd.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'3.0.0','9','4','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'3.0.0','9','4','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            ' If the drop in sub-step 4 failed while the table still exists, this CREATE fails as
            ' well and sub-step 5 is logged as FAILURE.
            Dim cmd As New SqlCommand(" 
            CREATE TABLE [dbo].[Stock_Multiple_Qty](
    [ID] [numeric](18, 0) IDENTITY(1, 1) Not NULL,
	[Entry_Date] [DateTime] NULL,
    [General1] [nvarchar](50) NULL,
    [General2] [nvarchar](50) NULL,
    [Qty] [numeric](18, 2) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Modified_By] [nvarchar](50) NULL,
    [Delete_Date] [DateTime] NULL,
    [Delete_User] [nvarchar](50) NULL
) ON [PRIMARY]", con)
            cmd.ExecuteNonQuery()
            con.Close()
            ' No rows are copied back after the rebuild, so on success Stock_Multiple_Qty starts
            ' empty with its identity counter at 1.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'3.0.0','9','5','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'3.0.0','9','5','FAILURE')"
            Create_DB_Version()
        End Try


    End Sub

End Class
