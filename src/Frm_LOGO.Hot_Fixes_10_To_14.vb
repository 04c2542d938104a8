' Applies numbered database schema hot fixes over the form's shared connection con. Each method is
' one hot fix and each Try block is one sub-step. A sub-step opens con, runs one CREATE TABLE,
' ALTER TABLE or UPDATE, and closes con. It then puts an HF_LOG insert with the DB_Version value,
' hot fix number, sub-step number and Ok or FAILURE into the shared sql_statement field and calls
' Create_DB_Version. Every sub-step outside Execute_HF_11 catches its own exception, so a failed
' step is logged and the following steps still run. No step checks whether its table or column
' already exists, so running a method again makes its CREATE and ALTER steps fail and log FAILURE.
Imports System.Data.SqlClient

Partial Public Class Frm_LOGO
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs seven independent sub-steps, logged under DB_Version 3.2.0 and HF_ID 10: five new
    ''' tables, then a Remarks column on supplier_Statement and on Client_Statement. The sub-steps
    ''' share no data, so their order only fixes the HF_SUB_ID each one logs, 1 to 7.
    ''' </summary>
    Public Sub Execute_HF_10()
        Try
            ' con is shared by every sub-step, and each must leave it closed. Opening an
            ' SqlConnection that is already open throws InvalidOperationException, which would
            ' push the next step into its Catch.
            con.Open()
            Dim command As New SqlCommand("  CREATE TABLE [dbo].[Setup_Products](
    [ID] [numeric](18, 0) IDENTITY(1, 1) Not NULL,
	[Product] [nvarchar](50) NULL
) ON [PRIMARY]", con)
            ' If Setup_Products already exists, SQL Server raises an error here. A second run
            ' therefore lands in the Catch and logs FAILURE for sub-step 1 instead of creating a
            ' duplicate table.
            command.ExecuteNonQuery()
            con.Close()
            ' Now is turned into ISO 8601 text with the invariant culture, so Entry_Date does not
            ' depend on the machine's date format.
            sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values ('" & Now.ToString("yyyy-MM-dd'T'HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "','3.2.0','10','1','Ok')"
            ' sql_statement is a shared field that each sub-step overwrites. The assignment must
            ' stay directly before this call so the logged row carries this step's HF_SUB_ID and
            ' status.
            Create_DB_Version()
        Catch ex As Exception
            ' Closing here covers a failure after Open succeeded. SqlConnection.Close does not
            ' throw on a connection that is already closed, so it is also harmless when Open
            ' itself failed.
            con.Close()
            ' Unlike the Ok row above, this row and all later log rows use the @Entry_Date
            ' placeholder, so their SQL text holds no date of its own.
            sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'3.2.0','10','1','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim command3 As New SqlCommand(" 
        CREATE TABLE [dbo].[Setup_Type_Service](
    [ID] [numeric](18, 0) IDENTITY(1, 1) Not NULL,
	[Type_Service] [nvarchar](50) NULL,
    [Price] [numeric](18, 0) NULL
) ON [PRIMARY]", con)
            command3.ExecuteNonQuery()
            con.Close()

            sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'3.2.0','10','2','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'3.2.0','10','2','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Z_MO is the only table in this method with no IDENTITY ID column, so its rows get no
            ' generated key.
            Dim command3 As New SqlCommand("   CREATE TABLE [dbo].[Z_MO](
    [Entry_Date] [DateTime] NULL,
    [Ref_Number] [numeric](18, 0) NULL,
    [Name] [nvarchar](50) NULL,
    [Mobile] [nvarchar](50) NULL,
    [Address] [nvarchar](50) NULL,
    [Product] [nvarchar](50) NULL,
    [Description] [nvarchar](550) NULL,
    [Price] [numeric](18, 2) NULL,
    [Total_Price] [nvarchar](50) NULL,
    [Type] [nvarchar](50) NULL,
    [C_ID] [nvarchar](50) NULL,
    [R_ID] [nvarchar](50) NULL,
    [Serial_Number] [nvarchar](50) NULL
) ON [PRIMARY]", con)
            command3.ExecuteNonQuery()
            con.Close()

            sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'3.2.0','10','3','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'3.2.0','10','3','FAILURE')"
            Create_DB_Version()
        End Try


        Try
            con.Open()
            ' Product keeps amounts as numeric(18,2) and Estimated_Weight as numeric(18,3), so a
            ' weight of 12.3456 is stored rounded to 12.346.
            Dim command3 As New SqlCommand("  CREATE TABLE [dbo].[Product](
    [ID] [numeric](18, 0) IDENTITY(1, 1) Not NULL,
	[Entry_Date] [DateTime] NULL,
    [Client_ID] [numeric](18, 0) NULL,
    [C_ID] [numeric](18, 0) NULL,
    [Ref_Number] [nvarchar](50) NULL,
    [Qty] [numeric](18, 0) NULL,
    [Description] [nvarchar](250) NULL,
    [Image] [nvarchar](250) NULL,
    [Status] [nvarchar](50) NULL,
    [Prefix] [nvarchar](50) NULL,
    [Color] [nvarchar](50) NULL,
    [Size] [nvarchar](50) NULL,
    [Last_Modified] [DateTime] NULL,
    [Last_Modified_By] [nvarchar](50) NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Delete_Date] [DateTime] NULL,
    [Mold_Ref_Number] [numeric](18, 0) NULL,
    [Type] [nvarchar](50) NULL,
    [Total_Cost_Price] [numeric](18, 2) NULL,
    [Total_Selling_Price] [numeric](18, 2) NULL,
    [Counter] [nvarchar](50) NULL,
    [Employee] [nvarchar](50) NULL,
    [Estimated_Weight] [numeric](18, 3) NULL,
    [Estimated_Selling_Price] [numeric](18, 2) NULL,
    [DownPayment] [numeric](18, 2) NULL,
    [Payment_Flag] [nchar](10) NULL,
    [product] [nvarchar](255) NULL,
    [ref] [numeric](18, 0) NULL,
    [paid_amount] [numeric](18, 2) NULL,
    [Delivery_Status] [nvarchar](50) NULL,
    [Delivered_By] [nvarchar](50) NULL,
    [Delivered_To] [nvarchar](50) NULL,
    [Delivery_Notes] [nvarchar](500) NULL,
    [Delivered_Time] [DateTime] NULL,
    [modified_By] [nvarchar](50) NULL
) ON [PRIMARY]", con)
            command3.ExecuteNonQuery()
            con.Close()

            sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'3.2.0','10','4','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'3.2.0','10','4','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Weight_Before, Weight_After and Loss share the numeric(18,3) scale.
            ' Estimated_Selling_Price here is nvarchar(50), while in Product it is numeric(18,2).
            Dim command3 As New SqlCommand("    CREATE TABLE [dbo].[Product_Details](
    [ID] [numeric](18, 0) IDENTITY(1, 1) Not NULL,
	[P_ID] [numeric](18, 0) NULL,
    [S_ID] [numeric](18, 0) NULL,
    [Type] [nvarchar](50) NULL,
    [Type_Service] [nvarchar](50) NULL,
    [Start_Date] [DateTime] NULL,
    [Weight_Before] [numeric](18, 3) NULL,
    [Status] [nvarchar](50) NULL,
    [Weight_After] [numeric](18, 3) NULL,
    [Loss] [numeric](18, 3) NULL,
    [Supplier_Usd] [numeric](18, 2) NULL,
        [Item_Cost_Price] [numeric](18, 2) NULL,
    [Finish_Date] [DateTime] NULL,
    [Delete_Flag] [nchar](10) NULL,
    [Delete_Date] [DateTime] NULL,
    [Delete_User] [nvarchar](50) NULL,
    [Item_Selling_Price] [numeric](18, 2) NULL,
    [Description] [nvarchar](255) NULL,
    [product] [nvarchar](255) NULL,
    [Estimated_Selling_Price] [nvarchar](50) NULL,
    [Deposit] [numeric](18, 2) NULL,
    [Serial_Number] [nvarchar](50) NULL
) ON [PRIMARY]
", con)
            command3.ExecuteNonQuery()
            con.Close()

            sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'3.2.0','10','5','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'3.2.0','10','5','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' ADD fails if supplier_Statement does not exist or already has a Remarks column.
            ' Either way sub-step 6 logs FAILURE and sub-step 7 still runs.
            Dim command3 As New SqlCommand(" 
        Alter table supplier_Statement
add Remarks nvarchar(250)", con)
            command3.ExecuteNonQuery()
            con.Close()

            sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'3.2.0','10','6','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'3.2.0','10','6','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Client_Statement gets the same Remarks column as a separate step. One table lacking,
            ' or already having, the column therefore does not block the other.
            Dim command2 As New SqlCommand(" Alter table Client_Statement
add Remarks nvarchar(250)", con)
            command2.ExecuteNonQuery()
            con.Close()

            sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'3.2.0','10','7','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'3.2.0','10','7','FAILURE')"
            Create_DB_Version()
        End Try
    End Sub
    ''' <summary>
    ''' Unlike the other steps there is no Catch here. If the CREATE fails, the connection is closed,
    ''' the exception goes to the caller and no HF_LOG row, Ok or FAILURE, is written.
    ''' </summary>
    Public Sub Execute_HF_11()
        Try
        con.Open()
        Dim command As New SqlCommand("
        CREATE TABLE [dbo].[OMT_Details](
    [ID] [numeric](18, 0) IDENTITY(1, 1) Not NULL,
	[Entry_Date] [DateTime] NULL,
    [C_ID] [numeric](18, 0) NULL,
        [Operation_Day] [DateTime] NULL,
    [Operation_Day_Order_ID] [numeric](18, 0) NULL,
    [Shift_ID] [numeric](18, 0) NULL,
    [Amount_USD] [numeric](18, 2) NULL,
    [Amount_LBP] [numeric](18, 2) NULL,
        [Exchange_Rate] [nvarchar](50) NULL,
        [Total_Amount] [numeric](18, 2) NULL,
    [Type] [nvarchar](50) NULL,
        [modified_By] [nvarchar](50) NULL
) ON [PRIMARY]
", con)
        command.ExecuteNonQuery()
        Finally
        con.Close()
        End Try
        ' Reached only when the CREATE succeeded, and logged under DB_Version 3.3.0 and HF_ID 11.
        ' Sql_statement is the same field as sql_statement, since Visual Basic names are not
        ' case-sensitive.
        Sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'3.3.0','11','1','Ok')"
        Create_DB_Version()

    End Sub
    ''' <summary>
    ''' Adds three columns and fills each one right after adding it, as HF_ID 13 sub-steps 1 to 8
    ''' under 4.0.0, then creates Clients_Medical_Summary as sub-step 9. Each UPDATE depends on the
    ''' ALTER before it. If that ALTER fails only because the column is already there, the UPDATE
    ''' still succeeds and rewrites the values.
    ''' </summary>
    Public Sub Execute_HF_13()
        Try
            con.Open()
            Dim command As New SqlCommand(" Alter Table Setup_Description add Double_Service char(10)  ", con)
            command.ExecuteNonQuery()
            con.Close()
            Sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.0.0','13','1','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            Sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.0.0','13','1','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' There is no WHERE clause, so every existing row gets Double_Service '0'. Because the
            ' column is char(10), the value is stored as '0' followed by nine spaces.
            Dim command As New SqlCommand(" Update Setup_Description set Double_Service ='0' ", con)
            command.ExecuteNonQuery()
            con.Close()
            Sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.0.0','13','2','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            Sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.0.0','13','2','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim command As New SqlCommand("Alter Table Appointment add Therapist_Id2 numeric(18,0)  ", con)
            command.ExecuteNonQuery()
            con.Close()
            Sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.0.0','13','3','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            Sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.0.0','13','3','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Therapist_Id2 is numeric, so SQL Server converts the string '0' to the number 0 in
            ' every row.
            Dim command As New SqlCommand("Update Appointment set  Therapist_Id2='0'  ", con)
            command.ExecuteNonQuery()
            con.Close()
            Sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.0.0','13','4','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            Sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.0.0','13','4','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim command As New SqlCommand(" Alter Table Appointment add Col_Id2 numeric(18,0)   ", con)
            command.ExecuteNonQuery()
            con.Close()
            Sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.0.0','13','5','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            Sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.0.0','13','5','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Copies each row's Col_Id into the new column; for example, a row with Col_Id 7 gets
            ' Col_Id2 7. Rows inserted after this step are not covered by the copy.
            Dim command As New SqlCommand("Update Appointment set  Col_Id2=Col_Id  ", con)
            command.ExecuteNonQuery()
            con.Close()
            Sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.0.0','13','6','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            Sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.0.0','13','6','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim command As New SqlCommand(" Alter Table Appointment add C_ID2 numeric(18,0)  ", con)
            command.ExecuteNonQuery()
            con.Close()
            Sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.0.0','13','7','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            Sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.0.0','13','7','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            ' Runs after sub-step 7 so that C_ID2 exists. If the column is absent, this UPDATE
            ' fails and logs FAILURE as sub-step 8.
            Dim command As New SqlCommand(" Update Appointment set  C_ID2=C_ID   ", con)
            command.ExecuteNonQuery()
            con.Close()
            Sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.0.0','13','8','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            Sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.0.0','13','8','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Each row ties four free-text notes of up to 250 characters to a C_ID. No foreign key
            ' is declared, so SQL Server does not check that the C_ID refers to an existing row.
            Dim command As New SqlCommand("CREATE TABLE [dbo].[Clients_Medical_Summary](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[C_ID] [numeric](18, 0) NULL,
	[Note1] [nvarchar](250) NULL,
	[Note2] [nvarchar](250) NULL,
	[Note3] [nvarchar](250) NULL,
	[Note4] [nvarchar](250) NULL
) ON [PRIMARY]  ", con)
            command.ExecuteNonQuery()
            con.Close()
            Sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.0.0','13','9','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            Sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.0.0','13','9','FAILURE')"
            Create_DB_Version()
        End Try

    End Sub


    'Start DB_V4.1.0
    '***************  Execute Hot_Fix  4.1.0 *******************
    Public Sub Execute_HF_14()

        ' Execute_HF_14 holds a single sub-step, logged as HF_ID 14, HF_SUB_ID 1 under DB_Version
        ' 4.1.0. Delete_Flag is char(10), so any stored flag is padded with spaces to ten
        ' characters.
        Try
            con.Open()
            Dim command As New SqlCommand("CREATE TABLE [dbo].[Client_White_List](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
	[C_ID] [numeric](18, 0) NULL,
	[Delete_Flag] [char](10) NULL,
	[Modified_By] [nvarchar](50) NULL,
	[Last_Modified] [DateTime] NULL
) ON [PRIMARY]  ", con)
            command.ExecuteNonQuery()
            con.Close()

            Sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.1.0','14','1','Ok')"
            Create_DB_Version()

        Catch ex As Exception
            con.Close()
            Sql_statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'4.1.0','14','1','FAILURE')"
            Create_DB_Version()
        End Try

    End Sub

    'End DB_V4.1.0

End Class
