' Applies numbered schema and data changes to the application's SQL Server database through the
' form's shared connection con, with one Execute_HF method per HF number. Every step follows the
' same cycle: open con, run one ALTER, CREATE, UPDATE or INSERT batch, close con, put an HF_LOG
' insert carrying the HF ID, sub ID and an Ok or failure status into the shared sql_Statement
' field, and call Create_DB_Version. Each step has its own Try, so a step that throws is logged
' and the method carries on with the next step. Adding a column that already exists raises a SQL
' Server error, so on a repeat run those steps log a failure, while the IS NULL updates simply
' match no rows. Apart from con and sql_Statement, the methods share only the cmd, adp and sql
' variables that Execute_HF_69 reassigns.
Partial Class Frm_LOGO
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds service and invoice print counts to TJS_Config and gives them defaults, then replaces
    ''' NULL Sales_Archive_Query values. Its log rows use HF_ID '66' with sub IDs 1 to 6.
    ''' </summary>
    Public Sub Execute_HF_66()
        '-------------------------------------------------------------------------------------------------
        '-------------------------------------------------------------------------------------------------
        Try
            ' con is opened per step and closed on both the success and the Catch path, so every
            ' later step finds it closed; SqlConnection.Open throws when the connection is already
            ' open.
            con.Open()
            ' Both print counts are created as char(10) text rather than integers, so readers get
            ' values such as '1' padded with spaces to ten characters.
            Dim cmd As New SqlClient.SqlCommand("         
           Alter Table TJS_Config
            Add Service_Print_Count char(10)
   
            ", con)

            ' Adding a column that is already present fails, so a second run lands in the Catch
            ' and asks for a FAILURE row for sub ID 1 even though Service_Print_Count exists.
            cmd.ExecuteNonQuery()
            con.Close()
            '----------------------------------------------------------------------------------
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.1','66','1','Ok')"
            ' sql_Statement is a shared field that the next step overwrites, so it is assigned
            ' immediately before Create_DB_Version is called; the @Entry_Date placeholder stays in
            ' the text.
            Create_DB_Version()
        Catch ex As Exception
            ' Closing here keeps con closed for the next step's Open even when ExecuteNonQuery
            ' threw after the connection was opened.
            con.Close()
            '----------------------------------------------------------------------------------
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.1','66','1','FAILURE')"
            ' The same sub ID is used for both outcomes, so the Status value, Ok or FAILURE, is
            ' what distinguishes a successful step from a failed one in HF_LOG.
            Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim cmd As New SqlClient.SqlCommand("         
          Update TJS_Config
            Set  Service_Print_Count ='1' where Service_Print_Count is Null
   
            ", con)

            ' Only rows that are still NULL get '1', so a count already chosen is kept and a rerun
            ' changes nothing; the stored value becomes '1' followed by nine spaces.
            cmd.ExecuteNonQuery()
            con.Close()
            '----------------------------------------------------------------------------------
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.1','66','2','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            '----------------------------------------------------------------------------------
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.1','66','2','FAILURE')"
            Create_DB_Version()
        End Try

        Try
            con.Open()
            Dim cmd As New SqlClient.SqlCommand("         
           Alter Table TJS_Config
            Add Invoice_Print_Count char(10)
   
            ", con)

            cmd.ExecuteNonQuery()
            con.Close()
            '----------------------------------------------------------------------------------
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.1','66','3','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            '----------------------------------------------------------------------------------
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.1','66','3','FAILURE')"
            Create_DB_Version()
        End Try
        '------------------------------------
        If Configuration.ConfigurationManager.AppSettings.Get("Print Invoice2") = "True" Then
            ' Reached only when the Print Invoice2 setting is exactly the text True, compared
            ' case-sensitively under VB's default Option Compare Binary; this branch logs sub ID 4
            ' and the Else branch sub ID 5, so a run records one of them, never both.
            Try
                con.Open()
                Dim cmd As New SqlClient.SqlCommand("         
          Update TJS_Config
            Set  Invoice_Print_Count ='2' where Invoice_Print_Count is Null
   
            ", con)

                cmd.ExecuteNonQuery()
                con.Close()
                '----------------------------------------------------------------------------------
                sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.1','66','4','Ok')"
                Create_DB_Version()
            Catch ex As Exception
                con.Close()
                '----------------------------------------------------------------------------------
                sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.1','66','4','FAILURE')"
                Create_DB_Version()
            End Try
        Else
            ' Taken for any other value and for a missing key: AppSettings.Get returns Nothing,
            ' VB's = treats Nothing as an empty string, the test is False, and the invoice count
            ' defaults to '1'.
            Try
                con.Open()
                Dim cmd As New SqlClient.SqlCommand("         
          Update TJS_Config
            Set  Invoice_Print_Count ='1' where Invoice_Print_Count is Null
   
            ", con)

                cmd.ExecuteNonQuery()
                con.Close()
                '----------------------------------------------------------------------------------
                sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.1','66','5','Ok')"
                Create_DB_Version()
            Catch ex As Exception
                con.Close()
                '----------------------------------------------------------------------------------
                sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.1','66','5','FAILURE')"
                Create_DB_Version()
            End Try
        End If

        ' Runs whatever the earlier steps' outcomes were; its WHERE clause restricts it to NULL
        ' rows, so stored queries are left untouched.
        Try
            con.Open()
            Dim cmd As New SqlClient.SqlCommand("         
          Update TJS_Config
           Set Sales_Archive_Query ='' where Sales_Archive_Query is Null
   
            ", con)

            cmd.ExecuteNonQuery()
            con.Close()
            '----------------------------------------------------------------------------------
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.1','66','6','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            '----------------------------------------------------------------------------------
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.1','66','6','FAILURE')"
            Create_DB_Version()
        End Try

        '-------------------------------------------------------------------------------------------------
    End Sub
    '------------------------------------------------------------------------------------------------
    Public Sub Execute_HF_67()
        '-------------------------------------------------------------------------------------------------
        Try
            ' The same Client nvarchar(50) column goes into four buffer tables in the order P1_C1,
            ' P2_C1, P1_C2, P2_C2, which maps to sub IDs 1 to 4; a missing table or an existing
            ' column fails only its own step.
            con.Open()
            Dim cmd As New SqlClient.SqlCommand("         
           Alter Table Order_Buffer_P1_C1
            Add Client nvarchar(50)
   
            ", con)

            cmd.ExecuteNonQuery()
            con.Close()
            '----------------------------------------------------------------------------------
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.1','67','1','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            '----------------------------------------------------------------------------------
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.1','67','1','FAILURE')"
            Create_DB_Version()
        End Try
        ' A separate Try per table means a failure on Order_Buffer_P1_C1 does not stop this table
        ' from being altered.
        Try
            con.Open()
            Dim cmd As New SqlClient.SqlCommand("         
           Alter Table Order_Buffer_P2_C1
            Add Client nvarchar(50)
   
            ", con)

            cmd.ExecuteNonQuery()
            con.Close()
            '----------------------------------------------------------------------------------
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.1','67','2','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            '----------------------------------------------------------------------------------
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.1','67','2','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim cmd As New SqlClient.SqlCommand("         
           Alter Table Order_Buffer_P1_C2
            Add Client nvarchar(50)
   
            ", con)

            cmd.ExecuteNonQuery()
            con.Close()
            '----------------------------------------------------------------------------------
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.1','67','3','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            '----------------------------------------------------------------------------------
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.1','67','3','FAILURE')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim cmd As New SqlClient.SqlCommand("         
           Alter Table Order_Buffer_P2_C2
            Add Client nvarchar(50)
   
            ", con)

            cmd.ExecuteNonQuery()
            con.Close()
            '----------------------------------------------------------------------------------
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.1','67','4','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            '----------------------------------------------------------------------------------
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.1','67','4','FAILURE')"
            Create_DB_Version()
        End Try

        '-------------------------------------------------------------------------------------------------
    End Sub


    '-----------------------------------------------------------------------------------------------------
    Public Sub Execute_HF_68()
        '-------------------------------------------------------------------------------------------------
        Try
            ' Image_DB uses SQL Server's older image type for binary data, and no step fills it,
            ' so existing Z_MO rows keep NULL there; the HF_LOG rows for this change carry
            ' DB_Version '7.0.3'.
            con.Open()
            Dim cmd As New SqlClient.SqlCommand("         
           Alter Table Z_MO
            Add Image_DB image
   
            ", con)

            cmd.ExecuteNonQuery()
            con.Close()
            '----------------------------------------------------------------------------------
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.3','68','1','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            '----------------------------------------------------------------------------------
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.3','68','1','FAILURE')"
            Create_DB_Version()
        End Try

        '-------------------------------------------------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Creates a layout template table, links users to a template and a language, and seeds three
    ''' templates; sub IDs 1 to 4 log DB_Version '7.0.3' and sub IDs 5 and 6 log '7.1.0'. Failure
    ''' rows here use the text 'Failure' while Execute_HF_66 to 68 write 'FAILURE', which matters to
    ''' any query that compares Status case-sensitively.
    ''' </summary>
    Public Sub Execute_HF_69()
        '----------------------------------
        '--------------------------------------------------------------------------------------
        '-------------------------------------------------------------------------------------------------
        '------
        Try
            ' CREATE TABLE fails if TJS_Layout_Config already exists, so a rerun goes to the Catch
            ' with a Failure row for sub ID 1; ID is an identity starting at 1 with step 1.
            con.Open()
            ' Flags such as the Bold, Italic and Delete_Flag columns and the font sizes are
            ' char(10) text, not bits or numbers, so code reading them receives space-padded
            ' strings.
            Dim cmd As New SqlClient.SqlCommand("
        
CREATE TABLE [dbo].[TJS_Layout_Config](
	[ID] [numeric](18, 0) IDENTITY(1,1) NOT NULL,
    [Template_Name] [nvarchar](50) NULL,
	[Entry_Date] [datetime] NULL,
	[Last_Modified] [datetime] NULL,
	[Created_By] [nvarchar](50) NULL,
	[Modified_By] [nvarchar](50) NULL,
	[Counter] [nvarchar](50) NULL,
	[Delete_Flag] [nchar](10) NULL,
	[Delete_Date] [datetime] NULL,
	[Delete_User] [char](10) NULL,
	[Bts_CB_Font] [nvarchar](50) NULL,
	[Bts_CB_Bold] [char](10) NULL,
	[Bts_CB_Italic] [char](10) NULL,
	[Bts_CB_Font_Size] [char](10) NULL,
	[Bts_CB_ForeColor] [nvarchar](50) NULL,
	[Bts_CB_BackColor] [nvarchar](50) NULL,
	[L_RB_Font] [nvarchar](50) NULL,
	[L_RB_Bold] [char](10) NULL,
	[L_RB_Italic] [char](10) NULL,
	[L_RB_Font_Size] [char](10) NULL,
	[L_RB_ForeColor] [nvarchar](50) NULL,
	[L_RB_BackColor] [nvarchar](50) NULL,
	[T_Font] [nvarchar](50) NULL,
	[T_Bold] [char](10) NULL,
	[T_Italic] [char](10) NULL,
	[T_Font_Size] [char](10) NULL,
	[T_ForeColor] [nvarchar](50) NULL,
	[T_BackColor] [nvarchar](50) NULL,
	[M_Font] [nvarchar](50) NULL,
	[M_Bold] [char](10) NULL,
	[M_Italic] [char](10) NULL,
	[M_Font_Size] [char](10) NULL,
	[M_ForeColor] [nvarchar](50) NULL,
	[M_BackColor] [nvarchar](50) NULL,
	[Frm_BackColor] [nvarchar](50) NULL
) ON [PRIMARY]
                      ", con)

            cmd.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.3','69','1','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.3','69','1','Failure')"
            Create_DB_Version()
        End Try
        Try
            ' Layout_Template_ID is nvarchar(50) while TJS_Layout_Config.ID is numeric, and no
            ' foreign key is declared, so the link between a user and a template is only by
            ' matching value.
            con.Open()
            Dim cmd As New SqlClient.SqlCommand("
        
            Alter Table Users
            Add Layout_Template_ID nvarchar(50)

                      ", con)

            cmd.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.3','69','2','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.3','69','2','Failure')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            ' Every user without a template gets '2', the ID the seed batch further down gives the
            ' Lite row; because this update runs first, those users briefly reference an ID that
            ' is inserted only afterwards.
            Dim cmd As New SqlClient.SqlCommand("
        
           Update Users
            Set Layout_Template_ID ='2' where Layout_Template_ID is Null

                      ", con)

            cmd.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.3','69','3','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.3','69','3','Failure')"
            Create_DB_Version()
        End Try
        '------------------------------------
        sql = "Select Count(*) from TJS_Layout_Config"

        ' sql, cmd and adp are shared variables, not locals, so this replaces whatever they held;
        ' the query returns one row with one column holding the table's row count.
        cmd = New SqlClient.SqlCommand(sql, con)
        adp = New SqlClient.SqlDataAdapter(cmd)
        Dim x As New DataTable
        ' This Try has only a Finally, so an error here, for example when TJS_Layout_Config was
        ' never created, still closes con but leaves the method, and the remaining steps, sub IDs
        ' 4 to 6, do not run.
        Try
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(x)
        Finally
            con.Close()
        End Try
        ' Seeding happens only on an empty table: with no rows the count is 0 and the three
        ' templates go in, and after a successful first run the count is 3, so a rerun skips the
        ' insert and requests no sub ID 4 row at all.
        If x.Rows(0).ItemArray(0) = 0 Then
            Try
                con.Open()
                ' IDENTITY_INSERT ON lets the batch supply IDs 1, 2 and 3 explicitly, which the
                ' users' default of '2' depends on; it is turned OFF in the same batch because SQL
                ' Server allows it for only one table per session. Later identity values continue
                ' after the highest inserted ID.
                Dim cmd As New SqlClient.SqlCommand("
 SET IDENTITY_INSERT [dbo].[TJS_Layout_Config] ON 
INSERT [dbo].[TJS_Layout_Config] ([ID], [Template_Name], [Entry_Date], [Last_Modified], [Created_By], [Modified_By], [Counter], [Delete_Flag], [Delete_Date], [Delete_User], [Bts_CB_Font], [Bts_CB_Bold], [Bts_CB_Italic], [Bts_CB_Font_Size], [Bts_CB_ForeColor], [Bts_CB_BackColor], [L_RB_Font], [L_RB_Bold], [L_RB_Italic], [L_RB_Font_Size], [L_RB_ForeColor], [L_RB_BackColor], [T_Font], [T_Bold], [T_Italic], [T_Font_Size], [T_ForeColor], [T_BackColor], [M_Font], [M_Bold], [M_Italic], [M_Font_Size], [M_ForeColor], [M_BackColor], [Frm_BackColor]) VALUES (CAST(1 AS Numeric(18, 0)), N'Traditional', CAST(N'2024-10-15T10:29:59.000' AS DateTime), CAST(N'2024-10-15T12:46:06.000' AS DateTime), N'SUPPORT', N'SUPPORT', N'Support', N'0         ', NULL, NULL, N'Gotham Bold', N'0         ', N'0         ', N'9         ', N'fffff8f8', N'ffdd0000', N'Arial', N'0         ', N'0         ', N'9         ', N'000000', N'fffff8f8', N'Gotham Bold', N'0         ', N'0         ', N'10        ', N'000000', N'fffff8f8', N'Gotham Bold', N'0         ', N'0         ', N'15        ', N'000000', N'0', N'fffff8f8')
INSERT [dbo].[TJS_Layout_Config] ([ID], [Template_Name], [Entry_Date], [Last_Modified], [Created_By], [Modified_By], [Counter], [Delete_Flag], [Delete_Date], [Delete_User], [Bts_CB_Font], [Bts_CB_Bold], [Bts_CB_Italic], [Bts_CB_Font_Size], [Bts_CB_ForeColor], [Bts_CB_BackColor], [L_RB_Font], [L_RB_Bold], [L_RB_Italic], [L_RB_Font_Size], [L_RB_ForeColor], [L_RB_BackColor], [T_Font], [T_Bold], [T_Italic], [T_Font_Size], [T_ForeColor], [T_BackColor], [M_Font], [M_Bold], [M_Italic], [M_Font_Size], [M_ForeColor], [M_BackColor], [Frm_BackColor]) VALUES (CAST(2 AS Numeric(18, 0)), N'Lite', CAST(N'2024-10-15T10:29:59.000' AS DateTime), CAST(N'2024-10-15T12:19:30.000' AS DateTime), N'SUPPORT', N'SUPPORT', N'Support', N'0         ', NULL, NULL, N'Arial', N'0         ', N'0         ', N'8         ', N'fffff8f8', N'ff888888', N'Arial', N'0         ', N'0         ', N'8         ', N'000000', N'fffff8f8', N'Arial', N'0         ', N'0         ', N'8         ', N'000000', N'fffff8f8', N'Dubai Light', N'0         ', N'0         ', N'10        ', N'000000', N'0', N'fffff8f8')
INSERT [dbo].[TJS_Layout_Config] ([ID], [Template_Name], [Entry_Date], [Last_Modified], [Created_By], [Modified_By], [Counter], [Delete_Flag], [Delete_Date], [Delete_User], [Bts_CB_Font], [Bts_CB_Bold], [Bts_CB_Italic], [Bts_CB_Font_Size], [Bts_CB_ForeColor], [Bts_CB_BackColor], [L_RB_Font], [L_RB_Bold], [L_RB_Italic], [L_RB_Font_Size], [L_RB_ForeColor], [L_RB_BackColor], [T_Font], [T_Bold], [T_Italic], [T_Font_Size], [T_ForeColor], [T_BackColor], [M_Font], [M_Bold], [M_Italic], [M_Font_Size], [M_ForeColor], [M_BackColor], [Frm_BackColor]) VALUES (CAST(3 AS Numeric(18, 0)), N'Dark', CAST(N'2024-10-15T10:29:59.000' AS DateTime), CAST(N'2024-10-15T12:31:30.000' AS DateTime), N'SUPPORT', N'SUPPORT', N'Support', N'0         ', NULL, NULL, N'Arial', N'0         ', N'0         ', N'8         ', N'000000', N'ffd4d4d4', N'Arial', N'0         ', N'0         ', N'8         ', N'FFFFFF', N'808080', N'Arial', N'0         ', N'0         ', N'8         ', N'FFFFFF', N'808080', N'Dubai Light', N'0         ', N'0         ', N'10        ', N'ff000000', N'808080', N'808080')
SET IDENTITY_INSERT [dbo].[TJS_Layout_Config] OFF

                      ", con)

                ' Both SET statements and all three inserts run as one batch in a single
                ' ExecuteNonQuery, so a failure in any of them produces one Failure row for sub ID
                ' 4.
                cmd.ExecuteNonQuery()
                con.Close()

                sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.3','69','4','Ok')"
                Create_DB_Version()
            Catch ex As Exception
                con.Close()
                sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.0.3','69','4','Failure')"
                Create_DB_Version()
            End Try

        End If
        '-------------------------------------------------------------------------------------------------
        Try
            ' Adding Default_Language fails once the column exists, and the update that follows
            ' still runs because it has its own Try.
            con.Open()
            Dim cmd As New SqlClient.SqlCommand("
     Alter Table Users
            Add Default_Language nvarchar(50)
                      ", con)

            cmd.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.1.0','69','5','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.1.0','69','5','Failure')"
            Create_DB_Version()
        End Try
        Try
            con.Open()
            Dim cmd As New SqlClient.SqlCommand("
             Update Users
            Set Default_Language ='en' where Default_Language is null
                      ", con)

            ' Users with no language get 'en'; rows that already hold a value are not changed.
            cmd.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.1.0','69','6','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.1.0','69','6','Failure')"
            Create_DB_Version()
        End Try

    End Sub
    'Version 7.1.4
    Public Sub Execute_HF_70()
        '-------------------------------------------------------------------------------------------------
        Try
            ' Widening Description to nvarchar(max) keeps the existing text, and an ALTER COLUMN
            ' to the type the column already has is accepted, so a rerun can log Ok here where the
            ' Add steps elsewhere log a failure.
            con.Open()
            Dim cmd As New SqlClient.SqlCommand("
        Alter Table Z_Sales_Report_Details
        Alter Column Description nvarchar(max)
                      ", con)

            cmd.ExecuteNonQuery()
            con.Close()

            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.1.4','70','1','Ok')"
            Create_DB_Version()
        Catch ex As Exception
            con.Close()
            sql_Statement = " Insert into HF_LOG (Entry_Date,DB_Version,HF_ID,HF_SUB_ID,Status) values (@Entry_Date,'7.1.4','70','1','Failure')"
            Create_DB_Version()
        End Try
    End Sub
End Class
