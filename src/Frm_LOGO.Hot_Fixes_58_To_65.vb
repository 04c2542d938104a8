' Applies hotfixes 58 through 65 to the SQL Server database behind the shared connection con, with
' one public method per hotfix. Each method runs a fixed sequence of ALTER TABLE, CREATE TABLE or
' UPDATE steps, and each step has its own Try block that opens con, runs one command and closes
' con on both the success and the failure path. After every step, an HF_LOG insert holding the
' database version, hotfix number, step number and Ok or FAILURE is placed in the shared
' sql_Statement field, and then Create_DB_Version is called. Exceptions are swallowed, so callers
' never see a failure, and a failed step does not stop the steps after it.
Imports System.Data.SqlClient

Imports System.IO.Ports
Imports DevExpress.XtraScheduler.Native
Imports System.Drawing.Printing

Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq


Partial Public Class Frm_LOGO
    Inherits Form

    '----------------------Version DB 6.6.7-----------------------
    Public Sub Execute_HF_58()
        ' Hotfix 58 works on Stock and creates Inventory_Validation, logging under HF_ID 58 with
        ' HF_SUB_ID 1 to 3, one per Try block in order.
        Try
            ' con is shared by every step, so it must already be closed when a step begins;
            ' calling Open on an SqlConnection that is already open throws
            ' InvalidOperationException, which would send this step straight to its Catch.
            con.Open()
            Dim SQL As New SqlCommand("             
          
             Alter Table Stock
   Add Qty_Inv  numeric(18,2)
   
            ", con)

            ' ALTER TABLE ... ADD raises an error when the column already exists, so running this
            ' method again lands in the Catch and logs FAILURE instead of changing the table.
            SQL.ExecuteNonQuery()
            con.Close()
            ' Now is turned into text in a fixed ISO 8601 form and sent as a literal, which SQL
            ' Server reads the same way under any of its date settings.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values ('" & Now.ToString("yyyy-MM-dd'T'HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "','6.6.7','58','1','Ok')"
            Create_DB_Version()

        Catch
            ' Close here releases con when Open succeeded but the command threw; Close on an
            ' SqlConnection that is already closed does nothing, so a failure at either point is
            ' handled the same way.
            con.Close()
            ' The Catch builds the same HF_LOG row with Status FAILURE and calls Create_DB_Version
            ' just as the success path does, so neither outcome skips the version call.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.7','58','1','FAILURE')"
            Create_DB_Version()
        End Try
        ' --------------2nd hotFixed-----------
        Try
            con.Open()
            Dim SQL As New SqlCommand("             
          CREATE TABLE [dbo].[Inventory_Validation](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[Entry_Date] [datetime] NULL,
	[Barcode] [nvarchar](50) NULL,
	[Delete_Flag] [numeric](18, 0) NULL,
	[Qty] [numeric](18, 0) NULL,
	[Category] [nvarchar](50) NULL,
	[Warehouse] [nvarchar](50) NULL
) ON [PRIMARY]
   
            ", con)

            ' CREATE TABLE fails when Inventory_Validation already exists, so on a second run this
            ' sub-step logs FAILURE and the existing table and its rows stay as they are.
            SQL.ExecuteNonQuery()
            con.Close()
            ' Unlike the Ok row of sub-step 1, this text carries @Entry_Date as a parameter
            ' marker, and no value is bound to it in this method, so the value has to be supplied
            ' wherever sql_Statement is executed.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.7','58','2','Ok')"
            Create_DB_Version()

        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.7','58','2','FAILURE')"
            Create_DB_Version()
        End Try
        '--------------3rd hotFixed-----------
        Try
            con.Open()
            Dim SQL As New SqlCommand("             
          
             Alter Table Stock
   Add Qty_Inv  numeric(18,2)
   
            ", con)

            SQL.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.7','58','3','Ok')"
            Create_DB_Version()

        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.7','58','3','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub
    '----------------------Version DB 6.6.7-----------------------
    Public Sub Execute_HF_59()
        ' Hotfix 59 adds one column to each of three different tables, and no step reads what
        ' another wrote, so any subset of the three can succeed on its own.
        Try
            con.Open()
            Dim SQL As New SqlCommand("         
          
             Alter Table Supplier_Payment_Details
   Add A_ID numeric(18,2)
   
            ", con)

            SQL.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.7','59','1','Ok')"
            Create_DB_Version()

        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.7','59','1','FAILURE')"
            Create_DB_Version()
        End Try
        '--------------2nd hotFixed-----------
        Try
            con.Open()
            Dim SQL As New SqlCommand("         
          
             Alter Table Z_Receivables
              Add Total_Money numeric(18,2)
   
            ", con)

            ' Total_Money is numeric(18,2), so values are kept to two decimal places; SQL Server
            ' rounds on conversion, so 12.345 is stored as 12.35.
            SQL.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.7','59','2','Ok')"
            Create_DB_Version()

        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.7','59','2','FAILURE')"
            Create_DB_Version()
        End Try
        '------------3rd hotfix----------------------
        Try
            con.Open()
            Dim SQL As New SqlCommand("         
          
             Alter Table Z_Sales_Report_Details
              Add Employee nvarchar(50)
   
            ", con)

            SQL.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.7','59','3','Ok')"
            Create_DB_Version()

        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.7','59','3','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub
    '----------------------Version DB 6.6.7-----------------------
    Public Sub Execute_HF_60()
        ' Hotfix 60 creates Setup_Source, then adds a sales source column first to TJS_Config and
        ' then to Order_Main, and each new column is followed by an UPDATE that fills it.
        Try
            con.Open()
            Dim SQL As New SqlCommand("         
          
              CREATE TABLE [dbo].[Setup_Source](
	[Source] [nvarchar](50) NULL,
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL
) ON [PRIMARY]
   
            ", con)

            ' Setup_Source gets an IDENTITY ID starting at 1 and stepping by 1, so rows inserted
            ' later are numbered by the server and not by the caller.
            SQL.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.7','60','1','Ok')"
            Create_DB_Version()

        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.7','60','1','FAILURE')"
            Create_DB_Version()
        End Try
        '--------------2nd hotFixed-----------
        Try
            con.Open()
            Dim SQL As New SqlCommand("         
          Alter Table TJS_Config
          Add Default_Sales_Source nvarchar(50)
   
            ", con)

            SQL.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.7','60','2','Ok')"
            Create_DB_Version()

        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.7','60','2','FAILURE')"
            Create_DB_Version()
        End Try
        '--------------3rd hotFixed-----------
        Try
            ' This UPDATE needs the column added in sub-step 2; if that column does not exist, the
            ' statement errors and sub-step 3 is logged as FAILURE.
            con.Open()
            Dim SQL As New SqlCommand("         
         Update TJS_Config
          Set Default_Sales_Source ='Showroom' where Default_Sales_Source is Null
   
            ", con)

            ' The IS NULL filter makes reruns harmless to existing settings: a config row that
            ' already holds another source keeps it, and only rows still NULL become 'Showroom'.
            SQL.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.7','60','3','Ok')"
            Create_DB_Version()

        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.7','60','3','FAILURE')"
            Create_DB_Version()
        End Try
        '--------------4th hotFix-----------
        Try
            con.Open()
            Dim SQL As New SqlCommand("         
          Alter Table Order_Main
          Add  Sales_Source nvarchar(50)
   
            ", con)

            SQL.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.7','60','4','Ok')"
            Create_DB_Version()

        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.7','60','4','FAILURE')"
            Create_DB_Version()
        End Try
        '--------------5th hotFix-----------
        Try
            ' Every order with no Sales_Source, which is every order right after sub-step 4 adds
            ' the column, gets 'Showroom', the same value given to the config default in sub-step
            ' 3.
            con.Open()
            Dim SQL As New SqlCommand("         
         Update Order_Main
          Set Sales_Source ='Showroom' where Sales_Source is Null
   
            ", con)

            SQL.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.7','60','5','Ok')"
            Create_DB_Version()

        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.7','60','5','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub

    '----------------------Version DB 6.6.8-----------------------
    Public Sub Execute_HF_61()
        ' Hotfix 61, logged as version 6.6.8, adds two char(10) flag columns to TJS_Config and
        ' fills each one with '0' wherever it is NULL.
        Try
            con.Open()
            Dim SQL As New SqlCommand("         
          Alter Table TJS_Config
          Add Extra_Therapist char(10)
   
            ", con)

            SQL.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.8','61','1','Ok')"
            Create_DB_Version()

        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.8','61','1','FAILURE')"
            Create_DB_Version()
        End Try
        '--------------2nd hotFixed-----------
        Try
            ' char(10) is fixed length, so with the usual ANSI_PADDING ON the stored '0' is padded
            ' to ten characters and comes back to the client with trailing spaces; SQL Server's =
            ' comparison ignores the trailing spaces.
            con.Open()
            Dim SQL As New SqlCommand("         
         Update TJS_Config
          Set Extra_Therapist ='0' where Extra_Therapist is Null
   
            ", con)

            SQL.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.8','61','2','Ok')"
            Create_DB_Version()

        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.8','61','2','FAILURE')"
            Create_DB_Version()
        End Try
        '--------------3rd hotFixed-----------
        Try
            con.Open()
            Dim SQL As New SqlCommand("         
          Alter Table TJS_Config
          Add Disable_Appointment_Service_List char(10)
   
            ", con)

            SQL.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.8','61','3','Ok')"
            Create_DB_Version()

        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.8','61','3','FAILURE')"
            Create_DB_Version()
        End Try
        '-------------4th Hotfix----------
        Try
            ' Same pattern as sub-step 2, applied to Disable_Appointment_Service_List; it depends
            ' on sub-step 3 having added that column.
            con.Open()
            Dim sql As New SqlCommand("         
         Update TJS_Config
          Set Disable_Appointment_Service_List ='0' where Disable_Appointment_Service_List is Null
   
            ", con)
            sql.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.8','61','4','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.8','61','4','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub

    '----------------------Version DB 6.6.9-----------------------
    Public Sub Execute_HF_62()
        ' Hotfix 62 adds Counter to Order_Details and then copies each line's counter from its
        ' order header.
        Try
            con.Open()
            Dim SQL As New SqlCommand("         
          Alter Table Order_Details
          Add Counter nvarchar(50)
   
            ", con)

            SQL.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.9','62','1','Ok')"
            Create_DB_Version()

        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.9','62','1','FAILURE')"
            Create_DB_Version()
        End Try
        '--------------2nd hotfix---------
        Try
            con.Open()
            ' The subquery matches a detail row to Order_Main on both O_Date and O_ID. For
            ' example, a detail row with O_ID 5 on a given date takes the counter of the header
            ' with O_ID 5 on that same date, and a detail row with no matching header gets NULL.
            Dim SQL As New SqlCommand("         
          Update Order_Details
          Set Counter =  (select top 1 counter from Order_Main where Order_Main.O_Date=Order_Details.O_Date and Order_Details.O_ID=Order_Main.O_ID)
   
            ", con)

            ' The UPDATE has no WHERE clause, so every Order_Details row is rewritten on each run;
            ' TOP 1 without ORDER BY returns one of several matching headers with no set order
            ' between them.
            SQL.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.9','62','2','Ok')"
            Create_DB_Version()

        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.6.9','62','2','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub

    '----------------------Version DB 7.0.0-----------------------
    Public Sub Execute_HF_63()
        ' Hotfix 63 creates Email_Logging and is the first step logged under database version
        ' 7.0.0.
        Try
            con.Open()
            Dim SQL As New SqlCommand("         
        CREATE TABLE [dbo].[Email_Logging](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[Email_To] [nvarchar](50) NULL,
	[Subject] [nvarchar](500) NULL,
	[Body] [nvarchar](max) NULL,
	[Entry_Date] [datetime] NULL,
	[Employee] [nvarchar](50) NULL,
	[Status] [nvarchar](50) NULL
) ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]
   
            ", con)

            ' TEXTIMAGE_ON is accepted only because Body is nvarchar(max); it puts that
            ' large-value data on the PRIMARY filegroup. If the table already exists, the CREATE
            ' fails and the step logs FAILURE.
            SQL.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.0','63','1','Ok')"
            Create_DB_Version()

        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.0','63','1','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub

    ''' <summary>
    ''' Hotfix 64 adds Counter to Payment_Details and then fills it, logging HF_SUB_ID 1 and 2 under
    ''' version 7.0.0, the same version as hotfix 63.
    ''' </summary>
    Public Sub Execute_HF_64()
        Try
            con.Open()
            Dim SQL As New SqlCommand("         
       Alter Table Payment_Details
       Add Counter nvarchar(50)
   
            ", con)

            SQL.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.0','64','1','Ok')"
            Create_DB_Version()

        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.0','64','1','FAILURE')"
            Create_DB_Version()
        End Try
        ' This block has no guard on sub-step 1's result; if the column was not added, the UPDATE
        ' fails and is logged on its own as FAILURE.
        Try
            con.Open()
            Dim SQL As New SqlCommand("         
       Update Payment_Details
       Set Counter ='' where counter is Null
   
            ", con)

            ' Right after the column is added, every existing Payment_Details row is NULL there,
            ' so all of them get the empty string; on later runs only rows still NULL change.
            SQL.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.0','64','2','Ok')"
            Create_DB_Version()

        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.0','64','2','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub

    ''' <summary>
    ''' Hotfix 65 is the only hotfix here logged under version 7.0.1, and it has one step.
    ''' </summary>
    Public Sub Execute_HF_65()
        Try
            con.Open()
            Dim SQL As New SqlCommand("         
           Alter Table TJS_Config
            Add Sales_Archive_Query nvarchar(500)
   
            ", con)

            ' Sales_Archive_Query is nvarchar(500), so any later write longer than 500 characters
            ' to this column is rejected by SQL Server with a truncation error.
            SQL.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.1','65','1','Ok')"
            Create_DB_Version()

        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.1','65','1','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub

End Class
