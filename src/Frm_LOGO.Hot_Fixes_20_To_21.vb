' Applies two batches of database upgrades through the form's shared connection con. The first
' adds a last-transaction date to clients and fills it in. The second adds linking, barcode and
' display columns to Setup_Description, Order_Buffer and Order_Details, and creates
' Setup_Accounts_Services. Every step follows the same pattern: open con, run one statement, close
' con, then put an HF_LOG insert into the shared sql_Statement field and call Create_DB_Version to
' record Ok or FAILURE under the hot-fix and sub-step IDs. Each step sits in its own Try block, so
' a failed statement is logged and the next step still runs. Execute_HF_20 and Execute_HF_21 do
' not call each other, so each has to be invoked on its own.
Imports System.Data.SqlClient

Partial Public Class Frm_LOGO

    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Adds clients.Last_Transaction_Date and then copies Active_Date into it, logging the two
    ''' steps as sub-IDs 1 and 2 under HF_ID 20. The copy needs the column from step 1. If step 1
    ''' fails only because the column already exists, as on a second run, step 2 still succeeds; if
    ''' the clients table is missing, both steps log FAILURE.
    ''' </summary>
    Public Sub Execute_HF_20()
        Try
            ' con is shared form state, and it is opened and closed around every single statement,
            ' so each step starts from a closed connection.
            con.Open()
            ' SQL Server rejects ALTER TABLE ... ADD when the column already exists, so running
            ' this again raises an exception and lands in the Catch instead of altering the table
            ' twice.
            Dim CMD As New SqlCommand("Alter table clients
Add Last_Transaction_Date datetime ", con)
            CMD.ExecuteNonQuery()
            con.Close()

            ' Entry_Date is the @Entry_Date parameter that Create_DB_Version adds. HF_ID 20,
            ' DB_Version 4.9.0 and the per-step sub-ID identify this entry.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.9.0','20','1','Ok')"
            ' Create_DB_Version is called inside the Try. If it throws, control goes to the Catch,
            ' which logs FAILURE for the same sub-ID even though the ALTER has already been
            ' applied.
            Call Create_DB_Version()

        Catch ex As Exception
            ' Closing here lets the next step's con.Open succeed, because SqlConnection.Open
            ' throws on a connection that is already open, and Close on a closed connection does
            ' nothing. A throw from the Create_DB_Version call in this Catch is not caught, so it
            ' ends the method and skips the remaining steps.
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.9.0','20','1','FAILURE')"
            Call Create_DB_Version()
        End Try

        Try
            con.Open()
            ' With no WHERE clause, every client row is overwritten with its Active_Date each time
            ' this step runs, including rows whose Last_Transaction_Date was already set.
            Dim CMD As New SqlCommand("Update clients Set Last_Transaction_Date = Active_Date ", con)
            CMD.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.9.0','20','2','Ok')"
            Call Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.9.0','20','2','FAILURE')"
            Call Create_DB_Version()
        End Try
    End Sub


    ''' <summary>
    ''' Adds seven columns to Setup_Description (sub-IDs 1–7) and fills them with defaults (8). Then
    ''' it creates Setup_Accounts_Services (9), adds matching columns to Order_Buffer (10–15, 24)
    ''' and Order_Details (16–21, 23), and fills defaults on service rows of Order_Details (22). All
    ''' steps are logged under HF_ID 21 and DB_Version 5.0.0. Sub-IDs follow the column group, not
    ''' execution order: 23 and 24 run before 22.
    ''' </summary>
    Public Sub Execute_HF_21()

        Try
            ' As in every step below, a failure here is logged and the method moves on. A later
            ' step that depends on this column is then the one that reports the problem.
            con.Open()
            Dim CMD As New SqlCommand("Alter table Setup_Description
Add Cost_Price numeric(18,0) ", con)
            CMD.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','1','Ok')"
            Call Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','1','FAILURE')"
            Call Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim CMD As New SqlCommand("Alter table Setup_Description
Add Link_Account char(10) ", con)
            CMD.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','2','Ok')"
            Call Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','2','FAILURE')"
            Call Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim CMD As New SqlCommand("Alter table Setup_Description
Add A_ID numeric(18,0) ", con)
            CMD.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','3','Ok')"
            Call Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','3','FAILURE')"
            Call Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim CMD As New SqlCommand("Alter table Setup_Description
Add Account_Action nvarchar(50) ", con)
            CMD.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','4','Ok')"
            Call Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','4','FAILURE')"
            Call Create_DB_Version()
        End Try
         

        Try
            con.Open()
            Dim CMD As New SqlCommand("Alter table Setup_Description
Add Link_Stock char(10) ", con)
            CMD.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','5','Ok')"
            Call Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','5','FAILURE')"
            Call Create_DB_Version()
        End Try
         


        Try
            con.Open()
            Dim CMD As New SqlCommand("Alter table Setup_Description
Add Barcode nvarchar(50) ", con)
            CMD.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','6','Ok')"
            Call Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','6','FAILURE')"
            Call Create_DB_Version()
        End Try
         


        Try
            con.Open()
            Dim CMD As New SqlCommand("Alter table Setup_Description
Add Invoice_Display_Flag char(10) ", con)
            CMD.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','7','Ok')"
            Call Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','7','FAILURE')"
            Call Create_DB_Version()
        End Try
         


        Try
            con.Open()
            ' One statement sets all seven new columns on every row. If any of sub-steps 1–7 left
            ' its column missing, SQL Server rejects the whole UPDATE, no column is filled, and
            ' sub-ID 8 logs FAILURE. The numeric columns receive the string '0', which SQL Server
            ' converts to 0.
            Dim CMD As New SqlCommand("Update Setup_Description Set Invoice_Display_Flag='1',Cost_Price='0',Link_Account='0',A_ID='0',Account_Action='',Link_Stock='0',Barcode='' ", con)
            CMD.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','8','Ok')"
            Call Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','8','FAILURE')"
            Call Create_DB_Version()
        End Try

        Try
            con.Open()
            ' On a repeat run the CREATE TABLE fails because the table already exists, and sub-ID
            ' 9 is logged as FAILURE; the existing table and its rows are left as they are. ID is
            ' an identity column starting at 1 and rising by 1, so inserts leave it out unless
            ' IDENTITY_INSERT is enabled.
            Dim CMD As New SqlCommand("CREATE TABLE [dbo].[Setup_Accounts_Services](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Account] [nvarchar](50) NULL,
	[Balance] [numeric](18, 2) NULL,
	[Delete_Flag] [nchar](10) NULL,
	[Delete_Date] [datetime] NULL,
	[Delete_User] [nvarchar](50) NULL
) ON [PRIMARY]", con)
            CMD.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','9','Ok')"
            Call Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','9','FAILURE')"
            Call Create_DB_Version()
        End Try

        Try
            con.Open()
            ' Order_Buffer gets the Link_Account, Account_Action, Link_Stock, Barcode and
            ' Invoice_Display_Flag columns that Setup_Description also gets, but its id column is
            ' named AC_ID rather than A_ID. No update in this method fills these columns, so rows
            ' already in Order_Buffer keep NULL in them.
            Dim CMD As New SqlCommand("Alter table Order_Buffer
Add Link_Account char(10) ", con)
            CMD.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','10','Ok')"
            Call Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','10','FAILURE')"
            Call Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim CMD As New SqlCommand("Alter table Order_Buffer
Add AC_ID numeric(18,0) ", con)
            CMD.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','11','Ok')"
            Call Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','11','FAILURE')"
            Call Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim CMD As New SqlCommand("Alter table Order_Buffer
Add Account_Action nvarchar(50) ", con)
            CMD.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','12','Ok')"
            Call Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','12','FAILURE')"
            Call Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim CMD As New SqlCommand("Alter table Order_Buffer
Add Link_Stock char(10) ", con)
            CMD.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','13','Ok')"
            Call Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','13','FAILURE')"
            Call Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim CMD As New SqlCommand("Alter table Order_Buffer
Add Barcode nvarchar(50) ", con)
            CMD.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','14','Ok')"
            Call Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','14','FAILURE')"
            Call Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim CMD As New SqlCommand("Alter table Order_Buffer
Add Invoice_Display_Flag char(10) ", con)
            CMD.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','15','Ok')"
            Call Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','15','FAILURE')"
            Call Create_DB_Version()
        End Try
 
        Try
            con.Open()
            ' Order_Details mirrors the Order_Buffer columns, except that its barcode column is
            ' Service_Barcode. The UPDATE logged as sub-ID 22 writes Service_Barcode by name, so
            ' renaming the column here means changing that statement too.
            Dim CMD As New SqlCommand("Alter table Order_Details
Add Link_Account char(10) ", con)
            CMD.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','16','Ok')"
            Call Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','16','FAILURE')"
            Call Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim CMD As New SqlCommand("Alter table Order_Details
Add AC_ID numeric(18,0) ", con)
            CMD.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','17','Ok')"
            Call Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','17','FAILURE')"
            Call Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim CMD As New SqlCommand("Alter table Order_Details
Add Account_Action nvarchar(50) ", con)
            CMD.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','18','Ok')"
            Call Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','18','FAILURE')"
            Call Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim CMD As New SqlCommand("Alter table Order_Details
Add Link_Stock char(10) ", con)
            CMD.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','19','Ok')"
            Call Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','19','FAILURE')"
            Call Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim CMD As New SqlCommand("Alter table Order_Details
            Add Service_Barcode nvarchar(50) ", con)
            CMD.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','20','Ok')"
            Call Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','20','FAILURE')"
            Call Create_DB_Version()
        End Try


        Try
            con.Open()
            Dim CMD As New SqlCommand("Alter table Order_Details
Add Invoice_Display_Flag char(10) ", con)
            CMD.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','21','Ok')"
            Call Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','21','FAILURE')"
            Call Create_DB_Version()
        End Try

        Try
            con.Open()
            ' This step is logged as sub-ID 23. Sub-ID 22 belongs to the UPDATE at the end of the
            ' method, which has to run after this column exists.
            Dim CMD As New SqlCommand("Alter table Order_Details
            Add Action_Amount numeric(18,2)", con)
            CMD.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','23','Ok')"
            Call Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','23','FAILURE')"
            Call Create_DB_Version()
        End Try


        Try
            con.Open()
            ' Added after the Order_Details column, and like the other Order_Buffer additions it
            ' gets no default in this method.
            Dim CMD As New SqlCommand("Alter table Order_Buffer
            Add Action_Amount numeric(18,2)", con)
            CMD.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','24','Ok')"
            Call Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','24','FAILURE')"
            Call Create_DB_Version()
        End Try


        Try
            con.Open()
            ' This runs last because it writes Action_Amount, which sub-ID 23 adds; placed before
            ' that step, it would fail on the missing column. Only rows with Type = 'SERVICE' get
            ' defaults, so other Order_Details rows keep NULL in all the new columns. For example,
            ' if sub-ID 20 failed and Service_Barcode does not exist, this whole statement fails
            ' and sub-ID 22 logs FAILURE.
            Dim CMD As New SqlCommand("Update Order_Details set Invoice_Display_Flag='1',Link_Account='0',AC_ID='0',Account_Action='',Service_Barcode='',Link_Stock='0',Action_Amount='0' where Type ='SERVICE' ", con)
            CMD.ExecuteNonQuery()
            con.Close()

            ' The log row for this step carries sub-ID 22 but is written after the rows for 23 and
            ' 24, so ordering HF_LOG by sub-ID does not reproduce execution order.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','22','Ok')"
            Call Create_DB_Version()

        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.0.0','21','22','FAILURE')"
            ' A FAILURE here leaves service rows with NULL in the new columns, and no later step
            ' in this method tries the defaults again.
            Call Create_DB_Version()
        End Try
  

    End Sub

End Class
