' Applies database schema hot fixes 15 through 19 to the SQL Server database reached through the
' form's shared connection con, one numbered method per hot fix. Each method runs a fixed sequence
' of DDL or data statements. Each statement sits in its own Try block that opens con, executes one
' command and closes con, so a failed step never stops the steps after it. After every step, the
' shared sql_Statement field is set to an HF_LOG insert carrying a version string, the hot-fix
' number, the step number and an Ok or FAILURE status, and Create_DB_Version is called straight
' away. HF_17 alters a table created in HF_15, so the hot fixes depend on running in ascending
' order.
Imports System.Data.SqlClient
Imports System.Security
Imports System.Security.Permissions
Imports System.IO.File
Imports System.Math
Imports Newtonsoft.Json
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Repository
Imports System.Data.Sql


Partial Public Class Frm_LOGO
    Inherits Form


    ''' <summary>
    ''' Hot fix 15, logged under version 4.2.0, creates Client_Consultations and then drops and
    ''' recreates Z_Barcode with the layout below. HF_SUB_ID numbers the three steps in the order
    ''' they run.
    ''' </summary>
    Sub Execute_HF_15()
        Try
            ' con must be closed on entry, because SqlConnection.Open throws if the connection is
            ' already open. Every block closes it in both the success path and the Catch path, so
            ' the next block's Open can succeed.
            con.Open()
            ' ID is an IDENTITY column seeded at 1 with increment 1, so SQL Server numbers rows
            ' itself. The table ends with four parallel File_Name and Directory columns of 500
            ' characters each.
            Dim cmd13 As SqlCommand = New SqlCommand("CREATE TABLE [dbo].[Client_Consultations](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[C_ID] [numeric](18, 0) NULL,
	[Delete_Flag] [char](10) NULL,
	[Modified_By] [nvarchar](50) NULL,
[Consultation_Date] [DateTime] NULL,	
[Last_Modified] [DateTime] NULL,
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
[Directory4] [nvarchar](500) NULL
) ON [PRIMARY]  ", con)

            cmd13.ExecuteNonQuery()
            con.Close()
            ' The status literal is the only difference from the Catch branch. HF_ID '15' and
            ' HF_SUB_ID '1' identify this step, and no value for @Entry_Date is bound anywhere in
            ' this file.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.2.0','15','1','Ok')"
            Create_DB_Version()
        Catch
            ' The bare Catch takes any exception, whether from Open, the command or Close, and
            ' records the step as FAILURE instead of stopping. Rerunning the hot fix ends up here,
            ' because CREATE TABLE fails when the table name already exists.
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.2.0','15','1','FAILURE')"
            Create_DB_Version()

        End Try
        Try
            con.Open()
            ' Dropping first lets step 3 create Z_Barcode with a fresh layout, and any rows in the
            ' old table are lost. When the table does not exist, the DROP fails and is logged as
            ' FAILURE, but step 3 still runs.
            Dim cmd13 As SqlCommand = New SqlCommand("Drop Table Z_Barcode;  ", con)

            cmd13.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.2.0','15','2','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.2.0','15','2','FAILURE')"
            Create_DB_Version()

        End Try
        Try
            con.Open()
            ' Selling_Labor is the only numeric data column here. Weight and Price are stored as
            ' nvarchar(50) text.
            Dim cmd13 As SqlCommand = New SqlCommand("CREATE TABLE [dbo].[Z_Barcode](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[Barcode] [nvarchar](50) NULL,
	[Description] [nvarchar](50) NULL,
	[Weight] [nvarchar](50) NULL,
	[Price] [nvarchar](50) NULL,
	[Selling_Labor] [numeric](18, 2) NULL,
	[Other1] [nvarchar](50) NULL,
	[Other2] [nvarchar](50) NULL,
	[General1] [nvarchar](50) NULL,
	[General2] [nvarchar](50) NULL,
	[General3] [nvarchar](50) NULL,
	[General4] [nvarchar](50) NULL
) ON [PRIMARY]
 ", con)

            cmd13.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.2.0','15','3','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.2.0','15','3','FAILURE')"
            Create_DB_Version()

        End Try
    End Sub
    ''' <summary>
    ''' Hot fix 16, version 4.3.0, adds Clients.Sessions, creates Client_Sessions, adds
    ''' Setup_Description.Double_Service and then sets Sessions to zero for every client.
    ''' </summary>
    Sub Execute_HF_16()
        Try
            con.Open()
            ' The column is added as nullable, so existing Clients rows hold NULL until step 4
            ' overwrites them.
            Dim cmd13 As SqlCommand = New SqlCommand("Alter table Clients Add Sessions numeric (18, 0) ", con)

            cmd13.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.3.0','16','1','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.3.0','16','1','FAILURE')"
            Create_DB_Version()

        End Try
        Try
            con.Open()
            ' Each row links to a client only through C_ID, a plain nullable numeric with no
            ' constraint declared here.
            Dim cmd13 As SqlCommand = New SqlCommand("CREATE TABLE [dbo].[Client_Sessions](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [C_ID] [numeric](18, 0) NULL,
    [Entry_Date] [Datetime] NULL,
    [Operation_Day] [Datetime] NULL,
    [Employee] [nvarchar](50) NULL,
    [Accumulated_Sessions] [numeric](18, 0) NULL,
    [Remarks] [nvarchar](50) NULL
) ON [PRIMARY]
 ", con)

            cmd13.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.3.0','16','2','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.3.0','16','2','FAILURE')"
            Create_DB_Version()

        End Try
        Try
            con.Open()
            ' No update follows this add, so Double_Service stays NULL on all existing
            ' Setup_Description rows, unlike Sessions and Bundle, which are given '0'.
            Dim cmd13 As SqlCommand = New SqlCommand("Alter table Setup_Description Add Double_Service Char (10) ", con)

            cmd13.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.3.0','16','3','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.3.0','16','3','FAILURE')"
            Create_DB_Version()

        End Try
        Try
            con.Open()
            ' Step 4 depends on step 1: if the Sessions column is absent, this update fails too.
            ' With no WHERE clause it resets every row, so running it again zeroes counts entered
            ' since. SQL Server converts the string '0' to the numeric column type.
            Dim cmd13 As SqlCommand = New SqlCommand("Update Clients set Sessions ='0' ", con)

            cmd13.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.3.0','16','4','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.3.0','16','4','FAILURE')"
            Create_DB_Version()

        End Try
    End Sub
    ''' <summary>
    ''' Hot fix 17, version 4.4.0, has thirteen steps. It adds Move_Flag to Purchase_Order and sets
    ''' it to '1', adds two columns to Client_Consultations, then adds nine numeric(18,2) columns to
    ''' Purchase_Order, one per step.
    ''' </summary>
    Sub Execute_HF_17()
        Try
            con.Open()
            Dim cmd13 As SqlCommand = New SqlCommand("Alter table Purchase_Order Add Move_Flag char(10) ", con)

            cmd13.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.4.0','17','1','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.4.0','17','1','FAILURE')"
            Create_DB_Version()

        End Try
        Try
            con.Open()
            ' Marks every purchase order existing at this moment with Move_Flag '1'. Rows inserted
            ' later keep NULL unless the inserting code sets the flag. Because the column is
            ' char(10), the stored value is '1' padded with spaces to ten characters.
            Dim cmd13 As SqlCommand = New SqlCommand("Update Purchase_Order Set Move_Flag ='1' ", con)

            cmd13.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.4.0','17','2','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.4.0','17','2','FAILURE')"
            Create_DB_Version()

        End Try
        Try
            con.Open()
            ' Client_Consultations comes from HF_15 step 1. If that table is missing, this step
            ' and the next are logged as FAILURE.
            Dim cmd13 As SqlCommand = New SqlCommand("Alter Table Client_Consultations Add Hair_Replacement nvarchar(50) ", con)

            cmd13.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.4.0','17','3','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.4.0','17','3','FAILURE')"
            Create_DB_Version()

        End Try
        Try
            con.Open()
            Dim cmd13 As SqlCommand = New SqlCommand("Alter Table Client_Consultations Add Sessions_Required2 nvarchar(50) ", con)

            cmd13.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.4.0','17','4','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.4.0','17','4','FAILURE')"
            Create_DB_Version()

        End Try
        Try
            con.Open()
            ' Each added numeric(18,2) column holds up to 16 digits before the decimal point and 2
            ' after, for example 1234.56. Existing rows receive NULL, not zero.
            Dim cmd13 As SqlCommand = New SqlCommand("Alter Table Purchase_Order Add Doc_Do numeric(18,2) ", con)

            cmd13.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.4.0','17','5','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.4.0','17','5','FAILURE')"
            Create_DB_Version()

        End Try
        Try
            con.Open()
            Dim cmd13 As SqlCommand = New SqlCommand("Alter Table Purchase_Order Add Customs_Formality numeric(18,2) ", con)

            cmd13.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.4.0','17','6','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.4.0','17','6','FAILURE')"
            Create_DB_Version()

        End Try
        Try
            con.Open()
            Dim cmd13 As SqlCommand = New SqlCommand("Alter Table Purchase_Order Add FIO numeric(18,2) ", con)

            cmd13.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.4.0','17','7','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.4.0','17','7','FAILURE')"
            Create_DB_Version()

        End Try
        Try
            con.Open()
            Dim cmd13 As SqlCommand = New SqlCommand("Alter Table Purchase_Order Add Land_Transport numeric(18,2) ", con)

            cmd13.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.4.0','17','8','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.4.0','17','8','FAILURE')"
            Create_DB_Version()

        End Try
        Try
            con.Open()
            Dim cmd13 As SqlCommand = New SqlCommand("Alter Table Purchase_Order Add Insurance numeric(18,2) ", con)

            cmd13.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.4.0','17','9','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.4.0','17','9','FAILURE')"
            Create_DB_Version()

        End Try
        Try
            con.Open()
            Dim cmd13 As SqlCommand = New SqlCommand("Alter Table Purchase_Order Add Sea_Freight numeric(18,2) ", con)

            cmd13.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.4.0','17','10','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.4.0','17','10','FAILURE')"
            Create_DB_Version()

        End Try
        Try
            con.Open()
            Dim cmd13 As SqlCommand = New SqlCommand("Alter Table Purchase_Order Add Extra_Expenses numeric(18,2) ", con)

            cmd13.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.4.0','17','11','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.4.0','17','11','FAILURE')"
            Create_DB_Version()

        End Try
        Try
            con.Open()
            Dim cmd13 As SqlCommand = New SqlCommand("Alter Table Purchase_Order Add Customs numeric(18,2) ", con)

            cmd13.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.4.0','17','12','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.4.0','17','12','FAILURE')"
            Create_DB_Version()

        End Try
        Try
            con.Open()
            ' This is the last of the thirteen steps. Because HF_SUB_ID values 1 to 13 follow
            ' execution order, an HF_LOG row shows exactly which column add failed.
            Dim cmd13 As SqlCommand = New SqlCommand("Alter Table Purchase_Order Add VAT numeric(18,2) ", con)

            cmd13.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.4.0','17','13','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.4.0','17','13','FAILURE')"
            Create_DB_Version()

        End Try
    End Sub

    ''' <summary>
    ''' Hot fix 18, version 4.5.0, adds a Bundle flag to Setup_Description, sets it to '0' on all
    ''' rows and creates Bundle_Details.
    ''' </summary>
    Sub Execute_HF_18()
        Try
            con.Open()
            Dim cmd13 As SqlCommand = New SqlCommand("Alter table Setup_Description Add Bundle char(10) ", con)

            cmd13.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.5.0','18','1','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.5.0','18','1','FAILURE')"
            Create_DB_Version()

        End Try
        Try
            con.Open()
            ' Like HF_16 step 4, this has no WHERE clause and relies on step 1 having added the
            ' column. On a rerun it resets every Bundle flag to '0', including flags set since.
            Dim cmd13 As SqlCommand = New SqlCommand("Update Setup_Description Set Bundle ='0' ", con)

            cmd13.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.5.0','18','2','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.5.0','18','2','FAILURE')"
            Create_DB_Version()

        End Try
        Try
            con.Open()
            ' Each Bundle_Details row pairs a Bundle_ID with a Service_ID, and both are nullable
            ' numerics with no constraint declared.
            Dim cmd13 As SqlCommand = New SqlCommand("CREATE TABLE [dbo].[Bundle_Details](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[Bundle_ID] [numeric](18, 0) NULL,
	[Service_ID] [numeric](18, 0) NULL,
	[Delete_Flag] [nchar](10) NULL,
	[Delete_Date] [datetime] NULL,
	[Delete_User] [nvarchar](50) NULL,
	[Entry_Date] [datetime] NULL,
	[Modified_By] [nvarchar](50) NULL
) ON [PRIMARY]
", con)

            cmd13.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.5.0','18','3','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.5.0','18','3','FAILURE')"
            Create_DB_Version()

        End Try
    End Sub

    ''' <summary>
    ''' Hot fix 19, version 4.6.0, is a single step that changes the type of
    ''' Clients.Account_balance.
    ''' </summary>
    Sub Execute_HF_19()
        Try
            con.Open()
            ' ALTER COLUMN converts every existing value in place. If any stored value cannot fit
            ' numeric(18,2), the whole statement fails, the column keeps its old type, and this
            ' method logs the step as FAILURE.
            Dim cmd13 As SqlCommand = New SqlCommand("Alter table clients
alter column Account_balance numeric (18,2) ", con)

            cmd13.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.6.0','19','1','Ok')"
            Create_DB_Version()
        Catch
            ' Hot fix 19 writes exactly one HF_LOG row, under HF_SUB_ID '1', with the status
            ' telling whether the type change took effect.
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.6.0','19','1','FAILURE')"
            Create_DB_Version()

        End Try

    End Sub

End Class
