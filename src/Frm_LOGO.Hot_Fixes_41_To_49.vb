' Applies database hot fixes 41 through 49 to SQL Server through the form's shared connection con,
' adding columns, widening columns, creating tables or back-filling a value. Every step follows
' the same cycle: open con, run one command, close con, put an HF_LOG insert into the shared
' sql_Statement field, then call Create_DB_Version. The insert names the DB version, hot fix
' number, sub-step number and either Ok or FAILURE. Each step has its own Try block, so a failing
' step is logged and the method carries on with the next one. Because every step opens con itself,
' con must be closed whenever one of these methods is called.
Imports DPFP
Imports DPFP.Capture
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.ApplicationServices
Imports QRCoder
Imports CrystalDecisions.CrystalReports.Engine
Imports WIA
Imports System.Drawing.Printing
Imports Newtonsoft.Json

Partial Public Class Frm_LOGO
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hot fix 41 adds Start_Date_Time and End_Date_Time datetime columns to
    ''' Appointment_Therapist_Schedule as sub-steps 1 and 2, both stamped with DB_Version 6.0.1.
    ''' </summary>
    Public Sub Execute_HF_41()
        Try
            ' Opening per step gives each Try block its own open/close pair; if con were already
            ' open here, Open would throw and the step would be logged as FAILURE without running.
            con.Open()
            Dim Ocmd_1124 As New SqlCommand(" Alter Table Appointment_Therapist_Schedule
            Add Start_Date_Time datetime
            ", con)
            ' ALTER TABLE ... ADD throws when the column already exists, so running this hot fix a
            ' second time lands in the Catch and records FAILURE instead of changing the table.
            Ocmd_1124.ExecuteNonQuery()
            con.Close()
            ' Unlike every other log statement here, this one embeds the time as a literal:
            ' four-digit year, month and day run together, a space, then 24-hour time. Invariant
            ' culture keeps those digits and separators independent of the machine's regional
            ' settings.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values ('" & Now.ToString("yyyyMMdd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "','6.0.1','41','1','Ok')"
            ' Create_DB_Version takes no arguments, so the pending log statement reaches it only
            ' through the shared sql_Statement field; the assignment must come directly before the
            ' call.
            Create_DB_Version()
        Catch ex As Exception
            ' Closing here covers both a failed Open and a failed command; leaving con open would
            ' make the next step's Open throw. Close on an already-closed SqlConnection does
            ' nothing, so this is harmless when Open itself failed.
            con.Close()
            ' The @Entry_Date placeholder has no value in this text; it must be bound wherever the
            ' statement is finally executed. The failure text differs from the success text only
            ' in Status.
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.1','41','1','FAILURE')"
            Create_DB_Version()
        End Try
        ' This second column is attempted even when sub-step 1 failed, because it sits in its own
        ' Try; the two columns are added independently.
        Try
            con.Open()
            Dim Ocmd_1125 As New SqlCommand(" Alter Table Appointment_Therapist_Schedule
            Add End_Date_Time datetime
            ", con)
            Ocmd_1125.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.1','41','2','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.1','41','2','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub
    ''' <summary>
    ''' Hot fix 42 (6.0.2) creates Client_PV_Details in one step. Amount_LBP is numeric(18,0) and
    ''' keeps whole numbers only, so 1500.6 is stored as 1501. Amount_USD and Currency_Rate are
    ''' numeric(18,2), so 12.345 is stored as 12.35.
    ''' </summary>
    Public Sub Execute_HF_42()
        Try
            con.Open()
            ' CREATE TABLE fails if the table already exists, which sends a rerun to the FAILURE
            ' branch. ID is IDENTITY(1,1), starting at 1 and rising by 1, so inserts must not
            ' supply it.
            Dim Ocmd_1116 As New SqlCommand(" CREATE TABLE [dbo].[Client_PV_Details](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[Receipt_Number] [numeric](18, 0) NULL,
	[Value_Date] [datetime] NULL,
	[Entry_Date] [datetime] NULL,
	[Amount_LBP] [numeric](18, 0) NULL,
	[Amount_USD] [numeric](18, 2) NULL,
	[Currency_Rate] [numeric](18, 2) NULL,
	[Payment_Type] [nvarchar](50) NULL,
	[Credit_Card_Type] [nvarchar](50) NULL,
	[Bank_Number] [nvarchar](50) NULL,
	[Bank] [nvarchar](50) NULL,
	[Cash_Date] [datetime] NULL,
	[C_ID] [numeric](18, 0) NULL,
	[Operation_Day] [datetime] NULL,
	[Operation_Day_Order_ID] [numeric](18, 0) NULL,
	[Shift_ID] [numeric](18, 0) NULL,
	[Operator] [nvarchar](50) NULL,
	[Name] [nvarchar](50) NULL,
	[E_ID] [numeric](18, 0) NULL,
	[Cancel_Flag] [char](10) NULL
) ON [PRIMARY]
            ", con)
            Ocmd_1116.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.2','42','1','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.2','42','1','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub
    ''' <summary>
    ''' Hot fix 43 (6.0.3) adds Name nvarchar(50) to Z_Sales_Report_Details; with no default given,
    ''' existing rows hold NULL in the new column.
    ''' </summary>
    Public Sub Execute_HF_43()
        Try
            con.Open()
            Dim Ocmd_1098 As New SqlCommand(" Alter Table  Z_Sales_Report_Details
                Add Name nvarchar(50)
            ", con)
            Ocmd_1098.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.3','43','1','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.0.3','43','1','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub
    ''' <summary>
    ''' Hot fix 44 (6.1.0) runs three steps: add License to Setup_Customized_Description, fill it
    ''' for existing rows, then create License_Details. Only step 2 depends on step 1.
    ''' </summary>
    Public Sub Execute_HF_44()
        Try
            con.Open()
            ' License is char(10), a fixed-length type, so any shorter value is padded with spaces
            ' to ten characters.
            Dim Ocmd_1093 As New SqlCommand(" Alter Table  Setup_Customized_Description
                Add License char(10)
            ", con)
            Ocmd_1093.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.1.0','44','1','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.1.0','44','1','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' With no WHERE clause every row gets '0', stored as '0' plus nine spaces. This step
            ' runs even when step 1 failed, so on a rerun where the column already exists it
            ' overwrites every License value set since.
            Dim Ocmd_1094 As New SqlCommand(" Update  Setup_Customized_Description
                Set License ='0'
            ", con)
            ' If step 1 failed because the column could not be added, this Update throws on the
            ' unknown column name and is logged as sub-step 2 FAILURE.
            Ocmd_1094.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.1.0','44','2','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.1.0','44','2','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' License_Details keeps Amount as numeric(18,2) and Expiry_Date as datetime. Like
            ' every CREATE here, it is logged as FAILURE when the table is already present.
            Dim Ocmd_1095 As New SqlCommand(" CREATE TABLE [dbo].[License_Details](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[C_ID] [numeric](18, 0) NULL,
	[Description] [nvarchar](50) NULL,
	[Amount] [numeric](18, 2) NULL,
	[Entry_Date] [datetime] NULL,
	[Expiry_Date] [datetime] NULL,
    [Process_Flag] [nchar](10) NULL,
	[Delete_Flag] [nchar](10) NULL,
	[Delete_Date] [datetime] NULL,
	[Delete_User] [nvarchar](50) NULL
) ON [PRIMARY]

            ", con)
            Ocmd_1095.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.1.0','44','3','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.1.0','44','3','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub
    ''' <summary>
    ''' Hot fix 45 (6.1.2) adds Delivery_Status, then widens Mobile_Number in two tables and
    ''' Response_Code in one to nvarchar(MAX). Setting a column to a type it already has succeeds,
    ''' so unlike the ADD in step 1, steps 2 to 4 log Ok again on a rerun.
    ''' </summary>
    Public Sub Execute_HF_45()
        Try
            con.Open()
            Dim Ocmd_1056 As New SqlCommand(" Alter Table  Bulk_SMS_Details
                Add Delivery_Status nvarchar(250)
            ", con)
            Ocmd_1056.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.1.2','45','1','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.1.2','45','1','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Widening to nvarchar(MAX) keeps existing values and lifts the fixed length limit, so
            ' one value can hold text longer than any nvarchar(n) column allows.
            Dim Ocmd_1031 As New SqlCommand(" Alter Table Bulk_SMS_Details
Alter  Column Mobile_Number nvarchar(MAX)
", con)
            Ocmd_1031.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.1.2','45','2','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.1.2','45','2','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' The same widening is applied to Bulk_SMS_Failure so its Mobile_Number column matches
            ' the one in Bulk_SMS_Details.
            Dim Ocmd_1032 As New SqlCommand(" Alter Table Bulk_SMS_Failure
Alter  Column Mobile_Number nvarchar(MAX)
", con)
            Ocmd_1032.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.1.2','45','3','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.1.2','45','3','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Ocmd_1033 As New SqlCommand(" Alter Table Bulk_SMS_Details
           Alter  Column Response_Code nvarchar(MAX)
            ", con)
            Ocmd_1033.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.1.2','45','4','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.1.2','45','4','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub
    ''' <summary>
    ''' Hot fix 46 (6.2.0) creates Setup_Warehouses in one step; Account and Account_Cheques are
    ''' numeric(18,2), holding up to 16 digits before the decimal point and 2 after.
    ''' </summary>
    Public Sub Execute_HF_46()
        Try
            con.Open()
            ' The leading spaces and line breaks inside the literal become part of the SQL text;
            ' the server treats them as whitespace, so the indentation has no effect.
            Dim Ocmd_972 As New SqlCommand("             
CREATE TABLE [dbo].[Setup_Warehouses](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[Warehouse] [nvarchar](50) NULL,
	[Account] [numeric](18, 2) NULL,
	[Account_Cheques] [numeric](18, 2) NULL,
	[Delete_Flag] [char](10) NULL,
	[Delete_User] [nvarchar](50) NULL,
	[Delete_Date] [datetime] NULL
) ON [PRIMARY]

            ", con)
            Ocmd_972.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.2.0','46','1','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.2.0','46','1','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub
    ''' <summary>
    ''' Hot fix 47 (6.2.1) adds Net_Amount numeric(18,2) to Z_Receipt_Details; existing receipts get
    ''' NULL, not zero, because no default is given.
    ''' </summary>
    Public Sub Execute_HF_47()
        Try
            con.Open()
            Dim Ocmd_1009 As New SqlCommand("             
Alter Table Z_Receipt_Details
Add Net_Amount numeric(18,2)

            ", con)
            Ocmd_1009.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.2.1','47','1','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.2.1','47','1','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub
    ''' <summary>
    ''' Hot fix 48 (6.2.3) runs nine independent steps over Z_Receipt_Details,
    ''' Purchase_Order_Details, Purchase_Order, Stock_Trace and Supplier_Statement. Sub-IDs follow
    ''' statement order 1 to 9, not the command variable numbers: 1010 is sub-step 8 and 1034 is
    ''' sub-step 9.
    ''' </summary>
    Public Sub Execute_HF_48()
        Try
            con.Open()
            Dim Ocmd_1002 As New SqlCommand("             
          
            Alter table Z_Receipt_Details
            Add Warehouse nvarchar(50)
            ", con)
            Ocmd_1002.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.2.3','48','1','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.2.3','48','1','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Steps 2 to 5 add four numeric(18,2) columns to Purchase_Order_Details one at a time.
            ' If one of them already exists, only that sub-step logs FAILURE and the others still
            ' go in.
            Dim Ocmd_1003 As New SqlCommand("             
          
            Alter table Purchase_Order_Details
            Add Discounted_Percentage numeric(18,2)
            ", con)
            Ocmd_1003.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.2.3','48','2','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.2.3','48','2','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Ocmd_1004 As New SqlCommand("             
          
            Alter table Purchase_Order_Details
            Add Price_After_Discount numeric(18,2)
            ", con)
            Ocmd_1004.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.2.3','48','3','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.2.3','48','3','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Ocmd_1005 As New SqlCommand("             
          
            Alter table Purchase_Order_Details
            Add VAT_Percentage numeric(18,2)
            ", con)
            Ocmd_1005.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.2.3','48','4','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.2.3','48','4','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Ocmd_1006 As New SqlCommand("             
          
            Alter table Purchase_Order_Details
            Add VAT_Amount numeric(18,2)
            ", con)
            Ocmd_1006.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.2.3','48','5','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.2.3','48','5','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' VAT_Amount is also added to Purchase_Order (step 6) and Stock_Trace (step 7), each
            ' as its own step, so one table's failure does not block the other.
            Dim Ocmd_1007 As New SqlCommand("             
          
            Alter table Purchase_Order
            Add VAT_Amount numeric(18,2)
            ", con)
            Ocmd_1007.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.2.3','48','6','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.2.3','48','6','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Ocmd_1008 As New SqlCommand("             
          
            Alter table Stock_Trace
            Add VAT_Amount numeric(18,2)
            ", con)
            Ocmd_1008.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.2.3','48','7','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.2.3','48','7','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim Ocmd_1010 As New SqlCommand("             
          
            Alter table Stock_Trace
            Add Discount_Percentage numeric(18,2)
            ", con)
            Ocmd_1010.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.2.3','48','8','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.2.3','48','8','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' ALTER COLUMN converts every stored R_ID value to nvarchar(50) in place. If SQL
            ' Server cannot convert a value, the whole statement throws and sub-step 9 is logged
            ' as FAILURE with the column unchanged.
            Dim Ocmd_1034 As New SqlCommand("             
          
            Alter table Supplier_Statement
            Alter Column R_ID nvarchar(50)
            ", con)
            Ocmd_1034.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.2.3','48','9','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.2.3','48','9','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub
    ''' <summary>
    ''' Hot fix 49 (6.4.0) adds an Image_DB column of the image type, which holds variable-length
    ''' binary data, to Purchase_Order_Details and then to Stock. Existing rows hold NULL there.
    ''' </summary>
    Public Sub Execute_HF_49()
        Try
            con.Open()
            Dim Ocmd_1107 As New SqlCommand("             
          
            Alter table Purchase_Order_Details
          Add Image_DB Image
            ", con)
            Ocmd_1107.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.4.0','49','1','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.4.0','49','1','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Adding the Stock column is attempted even when the Purchase_Order_Details step
            ' failed, and it is logged separately as sub-step 2.
            Dim Ocmd_1108 As New SqlCommand("             
          
            Alter table Stock
          Add Image_DB Image
            ", con)
            Ocmd_1108.ExecuteNonQuery()
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.4.0','49','2','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'6.4.0','49','2','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub
End Class
