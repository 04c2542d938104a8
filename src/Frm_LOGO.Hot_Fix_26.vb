' Adds a fixed series of columns to an existing SQL Server database, one ALTER TABLE statement at
' a time, and records the outcome of each step in the HF_LOG table. Execute_HF_26 shares the
' form's connection con and the statement holder sql_Statement with Create_DB_Version. Each step
' opens con, runs its schema change and closes con, then puts an HF_LOG insert into sql_Statement
' and calls Create_DB_Version. The steps do not depend on each other, so a failing step is logged
' as FAILURE and the rest still run. The first group extends Clients, and the last ten give
' several Setup tables a Tenant column.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports System.Net.Mail
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors

Partial Public Class Frm_LOGO
    Inherits Form



    ''' <summary>
    ''' Runs 37 steps in the order written and returns nothing. Each ExecuteNonQuery sits in a Try
    ''' with a bare Catch, so an error from a schema change never stops the sequence or reaches the
    ''' caller.
    ''' </summary>
    Public Sub Execute_HF_26()
        ' Every block below has the same shape: open, execute, close, set sql_Statement, log. Any
        ' block edited or added must keep this order, because the next block relies on finding con
        ' closed.
        Try
            ' SqlConnection.Open throws if the connection is already open. So con must be closed
            ' when this method is entered. Otherwise this Open fails and step 1 is logged as
            ' FAILURE without its ALTER ever running.
            con.Open()
            ' No NOT NULL or DEFAULT is given, so SQL Server adds the column as nullable and
            ' existing Clients rows get NULL. The line break inside the string literal becomes
            ' part of the command text, and SQL Server reads it as whitespace. Adding a column
            ' that already exists raises an error, so a second run of this method sends those
            ' steps to the Catch.
            Dim Add_Column As New SqlCommand(" Alter table Clients Add Arabic_Name nvarchar(50)
", con)
            ' The return value of ExecuteNonQuery is ignored. For a DDL statement it is -1 in any
            ' case, so success here means only that no exception was raised.
            Add_Column.ExecuteNonQuery()
            ' The connection is closed before logging, which leaves con closed for the next
            ' block's Open.
            con.Close()
            ' The log row reaches Create_DB_Version only through the shared sql_Statement, because
            ' the call takes no argument, so the assignment must come immediately before the call.
            ' The @Entry_Date placeholder is not bound here. HF_ID is the same for every step of
            ' this method, and HF_SUB_ID identifies the step.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','1','Ok')"
            Create_DB_Version()
        Catch
            ' If the ALTER itself failed, con is still open at this point. Without this Close, the
            ' next block's Open would throw, and that step would be logged as FAILURE without
            ' running its ALTER. Calling Close on an already closed SqlConnection does nothing, so
            ' this Close is safe to call unconditionally.
            con.Close()
            ' The FAILURE row uses the same sub-id that the Ok row would have used. The caught
            ' exception is discarded, so HF_LOG records that the step failed but not why.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','1','FAILURE')"
            Create_DB_Version()
        End Try
        ' Each step has its own Try. If step 1 fails, for example because Arabic_Name already
        ' exists, Province_ID is still attempted here.
        Try
            con.Open()
            ' Add_Column is declared again in each Try because each declaration is scoped to its
            ' own block. Numeric(18,0) holds whole numbers of up to 18 digits. Every ID column
            ' added here and below uses it, text fields use nvarchar(50), and flags use char(10).
            Dim Add_Column As New SqlCommand(" Alter table Clients Add Province_ID numeric(18,0)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','2','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','2','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Building_Id is spelled with a lower-case d, unlike the other ID columns. Under a
            ' case-sensitive collation, queries must use this exact spelling.
            Dim Add_Column As New SqlCommand(" Alter table Clients Add Building_Id numeric(18,0)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','3','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','3','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' FLOOR is a T-SQL function name but not a reserved keyword, so it is accepted as a
            ' column name without brackets.
            Dim Add_Column As New SqlCommand(" Alter table Clients Add Floor nvarchar(50)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','4','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','4','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Add_Column As New SqlCommand(" Alter table Clients Add Box nvarchar(50)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','5','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','5','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Client_Number is nvarchar, so its values compare and sort as text. For example, '10'
            ' sorts before '9'.
            Dim Add_Column As New SqlCommand(" Alter table Clients Add Client_Number nvarchar(50)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','6','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','6','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Collector_ID, like Province_ID and Building_Id, is a plain numeric column. No step
            ' here creates a key or constraint that links it to any Setup table.
            Dim Add_Column As New SqlCommand(" Alter table Clients Add Collector_ID numeric(18,0)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','7','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','7','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Remarks1 to Remarks3 are three separate nvarchar(50) columns. With SQL Server's
            ' default settings, storing text longer than 50 characters raises a truncation error
            ' instead of cutting the text silently.
            Dim Add_Column As New SqlCommand(" Alter table Clients Add Remarks1 nvarchar(50)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','8','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','8','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Add_Column As New SqlCommand(" Alter table Clients Add Remarks2 nvarchar(50)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','9','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','9','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Add_Column As New SqlCommand(" Alter table Clients Add Remarks3 nvarchar(50)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','10','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','10','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' char(10) is fixed length, so storing 'Y' yields 'Y' followed by nine spaces. An =
            ' comparison in SQL Server ignores trailing spaces, so On_Hold = 'Y' still matches,
            ' but a .NET string comparison of the value read back does not.
            Dim Add_Column As New SqlCommand(" Alter table Clients Add On_Hold char(10)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','11','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','11','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Skip_Print is another char(10) flag. Its padding behaves the same as On_Hold's, so
            ' code that reads it must trim the value before comparing it.
            Dim Add_Column As New SqlCommand(" Alter table Clients Add Skip_Print char(10)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','12','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','12','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Generator_Option_Flag opens the generator group: a flag, then an ID, then a price.
            Dim Add_Column As New SqlCommand(" Alter table Clients Add Generator_Option_Flag char(10)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','13','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','13','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Generator_ID logs sub-id 37, the next step logs 14, and Motor_ID logs 36. Sub-ids
            ' identify steps, not their run order, so sorting HF_LOG by HF_SUB_ID does not
            ' reproduce the order in which the steps ran.
            Dim Add_Column As New SqlCommand(" Alter table Clients Add Generator_ID Numeric(18,0)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','37','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','37','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Numeric(18,2) keeps two decimal places, leaving 16 digits before the decimal point.
            ' A value such as 12.345 is rounded to 12.35 when stored.
            Dim Add_Column As New SqlCommand(" Alter table Clients Add Generator_Price Numeric(18,2)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','14','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','14','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Motor_ID is logged as 36, out of sequence like Generator_ID's 37. Any new step needs
            ' a sub-id not already used in this method, or HF_LOG cannot tell the two steps apart.
            Dim Add_Column As New SqlCommand(" Alter table Clients Add Motor_ID Numeric(18,0)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','36','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','36','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Despite its name, Fixed_Price is a char(10) flag rather than an amount. Only
            ' Generator_Price stores a money-style value.
            Dim Add_Column As New SqlCommand(" Alter table Clients Add Fixed_Price char(10)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','15','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','15','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Add_Column As New SqlCommand(" Alter table Clients Add Counter_Flag char(10)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','16','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','16','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Counter_Balance is numeric(18,0), so fractional balances are rounded to whole
            ' numbers when stored. For example, 4.6 is stored as 5.
            Dim Add_Column As New SqlCommand(" Alter table Clients Add Counter_Balance numeric(18,0)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','17','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','17','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' The Internet, Satellite, Other1 and Other2 groups each add a char(10) flag followed
            ' by a numeric ID. They use consecutive sub-ids 18 to 25, in that order.
            Dim Add_Column As New SqlCommand(" Alter table Clients Add Internet_Option_Flag char(10)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','18','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','18','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Add_Column As New SqlCommand(" Alter table Clients Add Internet_ID Numeric(18,0)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','19','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','19','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' The satellite pair follows the same flag-then-ID pattern as the internet pair above.
            ' A failure on either column is logged under its own sub-id.
            Dim Add_Column As New SqlCommand(" Alter table Clients Add Satellite_Option_Flag char(10)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','20','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','20','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Add_Column As New SqlCommand(" Alter table Clients Add Satellite_ID Numeric(18,0)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','21','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','21','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Add_Column As New SqlCommand(" Alter table Clients Add Other1_Option_Flag char(10)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','22','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','22','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Add_Column As New SqlCommand(" Alter table Clients Add Other1_ID Numeric(18,0)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','23','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','23','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Other2 ends the Clients group. After this step, Clients has gained up to 27 columns,
            ' depending on which steps succeeded.
            Dim Add_Column As New SqlCommand(" Alter table Clients Add Other2_Option_Flag char(10)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','24','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','24','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Add_Column As New SqlCommand(" Alter table Clients Add Other2_ID Numeric(18,0)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','25','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','25','FAILURE')"
            Create_DB_Version()
        End Try


        ' From here on, each step adds the same Tenant nvarchar(50) column to a different Setup
        ' table, using sub-ids 26 through 35. A missing table fails its step in the same way as an
        ' existing column, and the remaining Setup tables are still processed.
        Try
            con.Open()
            Dim Add_Column As New SqlCommand(" Alter table Setup_Expenses Add Tenant nvarchar(50)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','26','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','26','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Setup_Collector gets Tenant independently of the other Setup tables. If the column
            ' is already there, only this step is logged as FAILURE.
            Dim Add_Column As New SqlCommand(" Alter table Setup_Collector Add Tenant nvarchar(50)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','27','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','27','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Add_Column As New SqlCommand(" Alter table Setup_Motor Add Tenant nvarchar(50)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','28','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','28','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Add_Column As New SqlCommand(" Alter table Setup_Province Add Tenant nvarchar(50)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','29','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','29','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Add_Column As New SqlCommand(" Alter table Setup_Building Add Tenant nvarchar(50)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','30','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','30','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' The Setup_Other1_Option and Setup_Other2_Option tables receive Tenant under sub-ids
            ' 31 and 32. Nothing ties them to the Other1_ID and Other2_ID columns added to Clients
            ' at the database level.
            Dim Add_Column As New SqlCommand(" Alter table Setup_Other1_Option Add Tenant nvarchar(50)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','31','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','31','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Add_Column As New SqlCommand(" Alter table Setup_Other2_Option Add Tenant nvarchar(50)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','32','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','32','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Add_Column As New SqlCommand(" Alter table Setup_Generator_Option Add Tenant nvarchar(50)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','33','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','33','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Add_Column As New SqlCommand(" Alter table Setup_Internet_Option Add Tenant nvarchar(50)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','34','Ok')"
            Create_DB_Version()
        Catch
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','34','FAILURE')"
            Create_DB_Version()
        End Try
        ' This is the last step. The method ends without reporting an overall result, so the only
        ' record of which columns were added is the set of Ok and FAILURE rows in HF_LOG for HF_ID
        ' 26.
        Try
            con.Open()
            Dim Add_Column As New SqlCommand(" Alter table Setup_Satellite_Option Add Tenant nvarchar(50)
", con)
            Add_Column.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','35','Ok')"
            Create_DB_Version()
        Catch
            ' A FAILURE for sub-id 35 affects only Setup_Satellite_Option. Earlier steps have
            ' already been run and logged independently.
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'5.3.1','26','35','FAILURE')"
            Create_DB_Version()
        End Try


    End Sub

End Class
